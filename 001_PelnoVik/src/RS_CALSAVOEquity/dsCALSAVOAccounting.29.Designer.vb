Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fn_GetMstAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrUnFXGainNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAccIntNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAccIntNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAccIntNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAccIntNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrDiminutionNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrDiminutionNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAccIntFxNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAccIntFxNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAccIntFxNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAccIntFxNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAmortAccreFXNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAmortAccreFXNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAmortAccreFXNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAmortAccreFXNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrWTHTaxNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrWTHTaxNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrWTHTaxNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrWTHTaxNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fn_GetSettAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablefn_GetSettAccGLCode As fn_GetSettAccGLCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefn_GetSettAccGLCode = CType(Me.Table,fn_GetSettAccGLCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_SettBankGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_SettBankGL' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_SettFXGainsGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_SettFXGainsGL' in table 'fn_GetSettAccGLCode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_SettGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_SettGL' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_SettCostGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_SettCostGL' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_SettBankGLNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_SettBankGLNull()
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_SettFXGainsGLNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_SettFXGainsGLNull()
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_SettGLNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_SettGLNull()
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_SettCostGLNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_SettCostGLNull()
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetMstAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetMstAccGLCode As sp_GetMstAccGLCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetMstAccGLCode = CType(Me.Table,sp_GetMstAccGLCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccre' in table 'sp_GetMstAccGLCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccre' in table 'sp_GetMstAccGLCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrStockGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrStockGain' in table 'sp_GetMstAccGLCode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrStockGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrStockGain' in table 'sp_GetMstAccGLCode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrUnFXGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrUnFXGain' in table 'sp_GetMstAccGLCode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrUnFXGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrUnFXGain' in table 'sp_GetMstAccGLCode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAccInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccInt' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAccInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccInt' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrDiminution' in table 'sp_GetMstAccGLCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrDiminution' in table 'sp_GetMstAccGLCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAccIntFx() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccIntFx' in table 'sp_GetMstAccGLCode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAccIntFx() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccIntFx' in table 'sp_GetMstAccGLCode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAmortAccreFX() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccreFX' in table 'sp_GetMstAccGLCode' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
