Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentMasterSpecialCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.OverrideRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.OverrideRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCalcBasis() As String
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.OvrCalcBasisColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.OvrCalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetAgentAccountCommSumRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetAgentAccountCommSum As spGetAgentAccountCommSumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetAgentAccountCommSum = CType(Me.Table,spGetAgentAccountCommSumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.PayFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayFlag' in table 'spGetAgentAccountCommSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.PayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelectFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.SelectFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SelectFlag' in table 'spGetAgentAccountCommSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.SelectFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.AgentNameColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummEarn() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.BFCummEarnColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BFCummEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommEarn() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.TotalCommEarnColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.TotalCommEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCommEarn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.CummCommEarnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCommEarn' in table 'spGetAgentAccountCommSum' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CummCommEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummPaid() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.BFCummPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BFCummPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommPaid() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CommPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CommPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCommPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.CummCommPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCommPaid' in table 'spGetAgentAccountCommSum' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CummCommPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCommGST() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.BFCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BFCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommGST() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCommGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.CummCommGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCommGST' in table 'spGetAgentAccountCommSum' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CummCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtPayable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.AmtPayableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtPayable' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.AmtPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalMthPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.TotalMthPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalMthPaid' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.TotalMthPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.TaxRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.BankAccNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo1' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BankAccNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.Ratio1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio1' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.Ratio1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.BankAccNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo2' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BankAccNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.Ratio2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio2' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.Ratio2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.BankAccNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo3' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BankAccNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.Ratio3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio3' in table 'spGetAgentAccountCommSum' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.Ratio3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPayFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.PayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPayFlagNull()
            Me(Me.tablespGetAgentAccountCommSum.PayFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSelectFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.SelectFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSelectFlagNull()
            Me(Me.tablespGetAgentAccountCommSum.SelectFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummCommEarnNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.CummCommEarnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummCommEarnNull()
            Me(Me.tablespGetAgentAccountCommSum.CummCommEarnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummCommPaidNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.CummCommPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummCommPaidNull()
            Me(Me.tablespGetAgentAccountCommSum.CummCommPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummCommGSTNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.CummCommGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummCommGSTNull()
            Me(Me.tablespGetAgentAccountCommSum.CummCommGSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmtPayableNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.AmtPayableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmtPayableNull()
            Me(Me.tablespGetAgentAccountCommSum.AmtPayableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalMthPaidNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.TotalMthPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalMthPaidNull()
            Me(Me.tablespGetAgentAccountCommSum.TotalMthPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxRateNull()
            Me(Me.tablespGetAgentAccountCommSum.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankAccNo1Null() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.BankAccNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankAccNo1Null()
            Me(Me.tablespGetAgentAccountCommSum.BankAccNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatio1Null() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.Ratio1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatio1Null()
            Me(Me.tablespGetAgentAccountCommSum.Ratio1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankAccNo2Null() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.BankAccNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankAccNo2Null()
            Me(Me.tablespGetAgentAccountCommSum.BankAccNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatio2Null() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.Ratio2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatio2Null()
            Me(Me.tablespGetAgentAccountCommSum.Ratio2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankAccNo3Null() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.BankAccNo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankAccNo3Null()
            Me(Me.tablespGetAgentAccountCommSum.BankAccNo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatio3Null() As Boolean
            Return Me.IsNull(Me.tablespGetAgentAccountCommSum.Ratio3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatio3Null()
            Me(Me.tablespGetAgentAccountCommSum.Ratio3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AgentTransbyCloseDateRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgentTransbyCloseDate As AgentTransbyCloseDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgentTransbyCloseDate = CType(Me.Table,AgentTransbyCloseDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.qEventTrxIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
