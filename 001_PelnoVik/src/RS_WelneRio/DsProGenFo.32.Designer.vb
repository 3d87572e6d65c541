Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_TrnTrustRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_TrnTrust As SELDALIX_TrnTrustDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gross_amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property os_gross_amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'os_gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nett_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.nett_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property os_nett_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'os_nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_gross_amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_os_gross_amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_os_gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_nett_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_os_nett_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_os_nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_TrnTrust.currencyColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.created_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_by' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.created_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.created_atColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.created_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_ip' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.created_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_by' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.updated_atColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_at' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.updated_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_ip' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istrust_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.trust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settrust_noNull()
            Me(Me.tableSELDALIX_TrnTrust.trust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.client_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            Me(Me.tableSELDALIX_TrnTrust.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_TrnTrust.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFECodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFESubCodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFESubCodeNull()
            Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isos_gross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setos_gross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isos_nett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setos_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_gross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_gross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_os_gross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_os_gross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_nett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_os_nett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_os_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_byNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_byNull()
            Me(Me.tableSELDALIX_TrnTrust.created_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_atNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_atNull()
            Me(Me.tableSELDALIX_TrnTrust.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_ipNull()
            Me(Me.tableSELDALIX_TrnTrust.created_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_byNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_byNull()
            Me(Me.tableSELDALIX_TrnTrust.updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_atNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_atNull()
            Me(Me.tableSELDALIX_TrnTrust.updated_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_ipNull()
            Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClientRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_MstClient As SELDALIX_MstClientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSELDALIX_MstClient = CType(Me.Table,SELDALIX_MstClientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property salutation() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.salutationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salutation' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.salutationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.client_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.client_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property new_ic() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.new_icColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'new_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.new_icColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property old_ic() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.old_icColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'old_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.old_icColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
