Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetTotalAgentOutstandingPmtByCommClassRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio3' in table 'spGetTotalAgentOutstandingPmtByCommClass' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CoBankAccNo() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.CoBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.CoBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPayFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPayFlagNull()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PayFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSelectFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.SelectFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSelectFlagNull()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.SelectFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaymentStatusNull() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PaymentStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaymentStatusNull()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PaymentStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGrossAmtPayableNull() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.GrossAmtPayableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGrossAmtPayableNull()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.GrossAmtPayableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWTHRateNull() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.WTHRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWTHRateNull()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.WTHRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxAmtNull() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.TaxAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxAmtNull()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.TaxAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNetAmtPayableNull() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.NetAmtPayableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNetAmtPayableNull()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.NetAmtPayableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankAccNo1Null() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankAccNo1Null()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatio1Null() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatio1Null()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankAccNo2Null() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankAccNo2Null()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatio2Null() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatio2Null()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankAccNo3Null() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankAccNo3Null()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatio3Null() As Boolean
            Return Me.IsNull(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatio3Null()
            Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_TranUploadRow
        Inherits Global.System.Data.DataRow
        
        Private tableLod_TranUpload As Lod_TranUploadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLod_TranUpload = CType(Me.Table,Lod_TranUploadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LodId() As Long
            Get
                Return CType(Me(Me.tableLod_TranUpload.LodIdColumn),Long)
            End Get
            Set
                Me(Me.tableLod_TranUpload.LodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPolicyNo() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.AccPolicyNoColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.AccPolicyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionAmount() As Decimal
            Get
                Return CType(Me(Me.tableLod_TranUpload.CommissionAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_TranUpload.CommissionAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.ClientNameColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLod_TranUpload.EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'Lod_TranUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLod_TranUpload.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLod_TranUpload.MatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDate' in table 'Lod_TranUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLod_TranUpload.MatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.StatusColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLod_TranUpload.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_TranUpload.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFileName() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.UploadFileNameColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.UploadFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubProductID() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.SubProductIDColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.SubProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordType() As String
            Get
                Return CType(Me(Me.tableLod_TranUpload.RecordTypeColumn),String)
            End Get
            Set
                Me(Me.tableLod_TranUpload.RecordTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContributionAmount() As Decimal
            Get
                Return CType(Me(Me.tableLod_TranUpload.ContributionAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_TranUpload.ContributionAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tableLod_TranUpload.EffectiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEffectiveDateNull()
            Me(Me.tableLod_TranUpload.EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchDateNull() As Boolean
            Return Me.IsNull(Me.tableLod_TranUpload.MatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchDateNull()
            Me(Me.tableLod_TranUpload.MatchDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvGetLodTranUploadPaidStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvGetLodTranUploadPaidStatus As pvGetLodTranUploadPaidStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvGetLodTranUploadPaidStatus = CType(Me.Table,pvGetLodTranUploadPaidStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaidStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.PaidStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidStatus' in table 'pvGetLodTranUploadPaidStatus' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.PaidStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.qEventTrxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventTrxID' in table 'pvGetLodTranUploadPaidStatus' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LodID() As Long
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.LodIDColumn),Long)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.LodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPolicyNo() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.AccPolicyNoColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.AccPolicyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionAmount() As Decimal
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.CommissionAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.CommissionAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.ClientNameColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'pvGetLodTranUploadPaidStatus' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.MatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDate' in table 'pvGetLodTranUploadPaidStatus' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.MatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.StatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
