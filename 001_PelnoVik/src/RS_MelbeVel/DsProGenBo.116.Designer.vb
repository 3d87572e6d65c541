Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRow
        Inherits Global.System.Data.DataRow
        
        Private tablepv_LorvoVexDailyTBMstEndOfYearRollover As pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBDate' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBType' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrpID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRptGrpID' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBDateNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBDateNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyCodeNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBTypeNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBTypeNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqRptGrpIDNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqRptGrpIDNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDebitAmountNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDebitAmountNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreditAmountNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreditAmountNull()
            Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Public Class BoAAACPExpoHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAACPExpoHst As BoAAACPExpoHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAACPExpoHst = CType(Me.Table,BoAAACPExpoHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArchieveDate() As Date
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.ArchieveDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.ArchieveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranType() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.TranTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.TranTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.CummAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.CummAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummBrokerage() As Decimal
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.CummBrokerageColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.CummBrokerageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAACPExpoHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAACPExpoHst.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAACPExpoMstRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAACPExpoMst As BoAAACPExpoMstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAACPExpoMst = CType(Me.Table,BoAAACPExpoMstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoMst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoMst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoMst.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoMst.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoMst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoMst.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Return CType(Me(Me.tableBoAAACPExpoMst.CummAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAACPExpoMst.CummAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummBrokerage() As Decimal
            Get
                Return CType(Me(Me.tableBoAAACPExpoMst.CummBrokerageColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAACPExpoMst.CummBrokerageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAACPExpoMst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAACPExpoMst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAACPExpoMst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAACPExpoMst.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenAccountMovementRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenAccountMovement As sp_GenAccountMovementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenAccountMovement = CType(Me.Table,sp_GenAccountMovementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.TrnDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDate' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.TrnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.TranIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranID' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.TranIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.FundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.FundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.GLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.AmountDRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountDR' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.AmountDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.AmountCRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountCR' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.AmountCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.TranDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranDesc' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.TranDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenAccountMovement.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'sp_GenAccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenAccountMovement.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
