Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_total_inv_amount() As Decimal
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_total_inv_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_total_inv_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_sub_acc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_sub_acc' in table 'sp_SELDALIXGenerateTrnClientAvailableHol"& _ 
                            "ding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_by' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_ip' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_by' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_at' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_ip' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property parcel_id() As String
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.parcel_idColumn),String)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.parcel_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdividend_instructionNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdividend_instructionNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispayment_mode_codeNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpayment_mode_codeNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isportfolio_codeNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setportfolio_codeNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isaverage_navNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setaverage_navNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_average_navNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_average_navColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_average_navNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_average_navColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfund_sub_accNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfund_sub_accNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_byNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_byNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_atNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_atNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_ipNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_byNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_byNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_atNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_atNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_ipNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_ipNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_SELDALIXGenerateTrnClientHoldingEOD As sp_SELDALIXGenerateTrnClientHoldingEODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD = CType(Me.Table,sp_SELDALIXGenerateTrnClientHoldingEODDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property holding_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'holding_no' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property holding_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'holding_date' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.client_codeColumn),String)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFECodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFECodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFESubCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFESubCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFESubCode' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFESubCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_id() As String
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_idColumn),String)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dividend_instruction() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.dividend_instructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dividend_instruction' in table 'sp_SELDALIXGenerateTrnClientHol"& _ 
                            "dingEOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.dividend_instructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property payment_mode_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.payment_mode_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment_mode_code' in table 'sp_SELDALIXGenerateTrnClientHoldin"& _ 
                            "gEOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.payment_mode_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property portfolio_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.portfolio_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'portfolio_code' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.portfolio_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_sub_acc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_sub_accColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_sub_acc' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_sub_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property entitled_unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.entitled_unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entitled_unit' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.entitled_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property average_nav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.average_navColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'average_nav' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.average_navColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_average_nav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_average_navColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_average_nav' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_average_navColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
