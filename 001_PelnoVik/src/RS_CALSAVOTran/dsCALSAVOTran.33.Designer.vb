Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpSecurityCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOT_SIZE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.LOT_SIZEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOT_SIZE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.LOT_SIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXDIV_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.EXDIV_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXDIV_DATE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.EXDIV_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIFETIME_FLOOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.LIFETIME_FLOORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LIFETIME_FLOOR' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.LIFETIME_FLOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.RICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RIC' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.RICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MARKET_CAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.MARKET_CAPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARKET_CAP' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.MARKET_CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CALC_EURO_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CALC_EURO_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_EURO_TYPE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CALC_EURO_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CALC_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CALC_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_TYPE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CALC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNTRY_OF_RISK() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CNTRY_OF_RISKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNTRY_OF_RISK' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CNTRY_OF_RISKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_FLOAT2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_FLOAT2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_FLOAT2' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_FLOAT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_FLOAT7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_FLOAT7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_FLOAT7' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_FLOAT7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RESET_LAG_DAYS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.RESET_LAG_DAYSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESET_LAG_DAYS' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.RESET_LAG_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUPON_EOM_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.COUPON_EOM_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON_EOM_FLAG' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.COUPON_EOM_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REG_S_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.REG_S_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REG_S_FLAG' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.REG_S_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPI_REFERENCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CPI_REFERENCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPI_REFERENCE' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CPI_REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REDEMPTION_VAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.REDEMPTION_VALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REDEMPTION_VAL' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.REDEMPTION_VALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_DATE1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_DATE1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_DATE1' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_DATE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_DATE2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_DATE2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_DATE2' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_DATE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_CHAR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_CHAR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_CHAR1' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_CHAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_CHAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_CHAR2' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_CHAR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_CHAR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_CHAR3' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_CHAR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_CHAR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_CHAR4' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDF_CHAR5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UDF_CHAR5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UDF_CHAR5' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MKT_PRICE_DATETIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.MKT_PRICE_DATETIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MKT_PRICE_DATETIME' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.MKT_PRICE_DATETIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNIT_TRUST_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.UNIT_TRUST_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_TRUST_ID' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.UNIT_TRUST_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXT_SEC_IDNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.EXT_SEC_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXT_SEC_IDNull()
            Me(Me.tableTmpSecurityCalsavo.EXT_SEC_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEC_NAMENull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.SEC_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEC_NAMENull()
            Me(Me.tableTmpSecurityCalsavo.SEC_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEC_TYP_CDNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.SEC_TYP_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEC_TYP_CDNull()
            Me(Me.tableTmpSecurityCalsavo.SEC_TYP_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCUSIPNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.CUSIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCUSIPNull()
            Me(Me.tableTmpSecurityCalsavo.CUSIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISSUER_CDNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.ISSUER_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISSUER_CDNull()
            Me(Me.tableTmpSecurityCalsavo.ISSUER_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISSUE_CNTRY_CDNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.ISSUE_CNTRY_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISSUE_CNTRY_CDNull()
            Me(Me.tableTmpSecurityCalsavo.ISSUE_CNTRY_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISSUE_DATENull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.ISSUE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISSUE_DATENull()
            Me(Me.tableTmpSecurityCalsavo.ISSUE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLIST_EXCH_CDNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.LIST_EXCH_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLIST_EXCH_CDNull()
            Me(Me.tableTmpSecurityCalsavo.LIST_EXCH_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOC_CRRNCY_CDNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.LOC_CRRNCY_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOC_CRRNCY_CDNull()
            Me(Me.tableTmpSecurityCalsavo.LOC_CRRNCY_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsASSET_CRRNCY_CDNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.ASSET_CRRNCY_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSET_CRRNCY_CDNull()
            Me(Me.tableTmpSecurityCalsavo.ASSET_CRRNCY_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTICKERNull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.TICKERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTICKERNull()
            Me(Me.tableTmpSecurityCalsavo.TICKERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMATURE_DATENull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.MATURE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMATURE_DATENull()
            Me(Me.tableTmpSecurityCalsavo.MATURE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXPIRE_DATENull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.EXPIRE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXPIRE_DATENull()
            Me(Me.tableTmpSecurityCalsavo.EXPIRE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCALL_DATENull() As Boolean
            Return Me.IsNull(Me.tableTmpSecurityCalsavo.CALL_DATEColumn)
        End Function
        
    End Class
    
End Class
End Namespace
