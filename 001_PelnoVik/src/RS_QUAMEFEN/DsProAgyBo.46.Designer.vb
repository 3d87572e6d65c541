Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGetTotalAgentOutstandingPmtByCommClassRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetTotalAgentOutstandingPmtByCommClass As spGetTotalAgentOutstandingPmtByCommClassDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetTotalAgentOutstandingPmtByCommClass = CType(Me.Table,spGetTotalAgentOutstandingPmtByCommClassDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PayFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayFlag' in table 'spGetTotalAgentOutstandingPmtByCommClass' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelectFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.SelectFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SelectFlag' in table 'spGetTotalAgentOutstandingPmtByCommClass"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.SelectFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PaymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentStatus' in table 'spGetTotalAgentOutstandingPmtByCommCl"& _ 
                            "ass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PaymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.AgentNameColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgencyCode() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossAmtPayable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.GrossAmtPayableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossAmtPayable' in table 'spGetTotalAgentOutstandingPmtByCommC"& _ 
                            "lass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.GrossAmtPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.WTHRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTHRate' in table 'spGetTotalAgentOutstandingPmtByCommClass' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.WTHRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.TaxAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAmt' in table 'spGetTotalAgentOutstandingPmtByCommClass' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.TaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmtPayable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.NetAmtPayableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAmtPayable' in table 'spGetTotalAgentOutstandingPmtByCommCla"& _ 
                            "ss' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.NetAmtPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo1' in table 'spGetTotalAgentOutstandingPmtByCommClass"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio1' in table 'spGetTotalAgentOutstandingPmtByCommClass' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo2' in table 'spGetTotalAgentOutstandingPmtByCommClass"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio2' in table 'spGetTotalAgentOutstandingPmtByCommClass' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo3' in table 'spGetTotalAgentOutstandingPmtByCommClass"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo3Column) = value
            End Set
        End Property
        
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
    Partial Public Class Lod_TranUploadRow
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
        
    End Class
    
End Class
End Namespace
