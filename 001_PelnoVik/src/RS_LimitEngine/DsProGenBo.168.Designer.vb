Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property entitled_unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.entitled_unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entitled_unit' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD"& _ 
                            "' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'average_nav' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' "& _ 
                            "is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_inv_unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_inv_unit' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_inv_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_inv_amount' in table 'sp_SELDALIXGenerateTrnClientHoldingE"& _ 
                            "OD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_total_inv_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_total_inv_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_total_inv_amount' in table 'sp_SELDALIXGenerateTrnClientHoldin"& _ 
                            "gEOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_total_inv_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_by' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_atColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_ip' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_by' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_at' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_ip' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property parcel_id() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.parcel_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_id' in table 'sp_SELDALIXGenerateTrnClientHoldingEOD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.parcel_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isholding_noNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setholding_noNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isholding_dateNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setholding_dateNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.holding_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFESubCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFESubCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFESubCodeNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFESubCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdividend_instructionNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.dividend_instructionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdividend_instructionNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.dividend_instructionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispayment_mode_codeNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.payment_mode_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpayment_mode_codeNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.payment_mode_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isportfolio_codeNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.portfolio_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setportfolio_codeNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.portfolio_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfund_sub_accNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_sub_accColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfund_sub_accNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_sub_accColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsunitNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetunitNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isentitled_unitNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.entitled_unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setentitled_unitNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.entitled_unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isaverage_navNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.average_navColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setaverage_navNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.average_navColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_average_navNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_average_navColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_average_navNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_average_navColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istotal_inv_unitNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settotal_inv_unitNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istotal_inv_amountNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settotal_inv_amountNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_total_inv_amountNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_total_inv_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_total_inv_amountNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_total_inv_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_byNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_byNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_atNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_atNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_ipNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_byNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_byNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_atNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_atNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_ipNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_ipNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isparcel_idNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.parcel_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setparcel_idNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.parcel_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate = CType(Me.Table,sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FENNODEX_AIMS_NAVRow
        Inherits Global.System.Data.DataRow
        
        Private tableFENNODEX_AIMS_NAV As FENNODEX_AIMS_NAVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFENNODEX_AIMS_NAV = CType(Me.Table,FENNODEX_AIMS_NAVDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
