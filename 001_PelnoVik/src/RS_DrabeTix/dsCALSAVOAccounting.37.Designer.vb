Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptDEWithDistRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReinvest() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsReinvestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReinvest' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsBonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.MngFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.TrusteeFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDistFeeAdj() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExDistFeeAdj' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.RFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.RFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqValDateNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.qValDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqValDateNull()
            Me(Me.tablespRptDEWithDist.qValDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablespRptDEWithDist.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDENull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.DEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDENull()
            Me(Me.tablespRptDEWithDist.DEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUDINull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UDIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUDINull()
            Me(Me.tablespRptDEWithDist.UDIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYTDDENull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.YTDDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYTDDENull()
            Me(Me.tablespRptDEWithDist.YTDDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFeeNull()
            Me(Me.tablespRptDEWithDist.FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJournalFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.JournalFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJournalFeeNull()
            Me(Me.tablespRptDEWithDist.JournalFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistAmtNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.DistAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistAmtNull()
            Me(Me.tablespRptDEWithDist.DistAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundPrefixNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.FundPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundPrefixNull()
            Me(Me.tablespRptDEWithDist.FundPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundDescNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.FundDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundDescNull()
            Me(Me.tablespRptDEWithDist.FundDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalUnitsNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.TotalUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalUnitsNull()
            Me(Me.tablespRptDEWithDist.TotalUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsCreatedNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsCreatedNull()
            Me(Me.tablespRptDEWithDist.UnitsCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsRedeemNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsRedeemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsRedeemNull()
            Me(Me.tablespRptDEWithDist.UnitsRedeemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsReinvestNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsReinvestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsReinvestNull()
            Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsBonusNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsBonusNull()
            Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.MngFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeeNull()
            Me(Me.tablespRptDEWithDist.MngFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.TrusteeFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeeNull()
            Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExDistFeeAdjNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.ExDistFeeAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExDistFeeAdjNull()
            Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.RFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRFeeNull()
            Me(Me.tablespRptDEWithDist.RFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fn_GetTrnAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablefn_GetTrnAccGLCode As fn_GetTrnAccGLCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefn_GetTrnAccGLCode = CType(Me.Table,fn_GetTrnAccGLCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssestAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssestAccType' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranSCControl() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranSCControl' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranSCNetProceed() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranSCNetProceed' in table 'fn_GetTrnAccGLCode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranProceed() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranProceed' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranCapital() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranCapital' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranTI() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranTI' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranGain' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranAmortAccre' in table 'fn_GetTrnAccGLCode' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranPreAcq() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranPreAcq' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranExpenses' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranFXGnL() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranFXGnL' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranDbCust() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranDbCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranCrCust() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranCrCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssestAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
