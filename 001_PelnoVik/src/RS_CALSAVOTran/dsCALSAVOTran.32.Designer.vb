Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpSecurityCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.ISSUE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUE_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.ISSUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIST_EXCH_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.LIST_EXCH_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LIST_EXCH_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.LIST_EXCH_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOC_CRRNCY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.LOC_CRRNCY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOC_CRRNCY_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.LOC_CRRNCY_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSET_CRRNCY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.ASSET_CRRNCY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSET_CRRNCY_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.ASSET_CRRNCY_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TICKER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.TICKERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TICKER' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.TICKERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MATURE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.MATURE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATURE_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.MATURE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXPIRE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.EXPIRE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPIRE_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.EXPIRE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CALL_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CALL_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALL_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CALL_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUPON_RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.COUPON_RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON_RATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.COUPON_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STRIKE_PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.STRIKE_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STRIKE_PRICE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.STRIKE_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NEXT_COUPON_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.NEXT_COUPON_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEXT_COUPON_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.NEXT_COUPON_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VRDN_FREQ_CD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.VRDN_FREQ_CDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VRDN_FREQ_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.VRDN_FREQ_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RESTR_144A() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.RESTR_144AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESTR_144A' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.RESTR_144AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NON_MKTBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.NON_MKTBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NON_MKTBL' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.NON_MKTBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MKT_PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.MKT_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MKT_PRICE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.MKT_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEDOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.SEDOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEDOL' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.SEDOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISIN_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.ISIN_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISIN_NO' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.ISIN_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNTRCT_SIZE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CNTRCT_SIZEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNTRCT_SIZE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CNTRCT_SIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AMT_ISSUED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.AMT_ISSUEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMT_ISSUED' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.AMT_ISSUEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AMT_OUTST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.AMT_OUTSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMT_OUTST' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.AMT_OUTSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAY_BASIS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.DAY_BASISColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAY_BASIS' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.DAY_BASISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNVRT_PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CNVRT_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNVRT_PRICE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CNVRT_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_PAYMENT_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.FIRST_PAYMENT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_PAYMENT_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.FIRST_PAYMENT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAST_PAYMENT_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.LAST_PAYMENT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_PAYMENT_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.LAST_PAYMENT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PREV_PAYMENT_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.PREV_PAYMENT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREV_PAYMENT_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.PREV_PAYMENT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAYMENT_FREQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.PAYMENT_FREQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT_FREQ' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.PAYMENT_FREQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCRUAL_TYP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.ACCRUAL_TYP_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCRUAL_TYP_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.ACCRUAL_TYP_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CALC_MODEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CALC_MODELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_MODEL' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CALC_MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COLLAT_POOL_TYP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.COLLAT_POOL_TYPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLAT_POOL_TYP' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.COLLAT_POOL_TYPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIFETIME_CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.LIFETIME_CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LIFETIME_CAP' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.LIFETIME_CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NEXT_RESET_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.NEXT_RESET_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEXT_RESET_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.NEXT_RESET_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RESET_MARGIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.RESET_MARGINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESET_MARGIN' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.RESET_MARGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIV_CRRNCY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.DIV_CRRNCY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIV_CRRNCY_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.DIV_CRRNCY_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOTING_RIGHTS_MULT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.VOTING_RIGHTS_MULTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOTING_RIGHTS_MULT' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.VOTING_RIGHTS_MULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EMBEDDED_OPTION_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.EMBEDDED_OPTION_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMBEDDED_OPTION_TYPE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.EMBEDDED_OPTION_TYPEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
