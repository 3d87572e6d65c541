Namespace RS_UnitPricing
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BoGenerateGAVRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_BoGenerateGAV As sp_BoGenerateGAVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CIS_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CIS_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIS_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CIS_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CSH_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CSH_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CSH_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_CashC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_CashCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_CashC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_CashCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_CashFX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_CashFXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_CashFX' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_CashFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_TradeDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_TradeDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_TradeDebtor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_TradeDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_TradeCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_TradeCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_TradeCreditor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_TradeCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_MngtDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_MngtDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_MngtDebtor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_MngtDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_MngtCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_MngtCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_MngtCreditor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_MngtCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_DivAccrual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_DivAccrualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_DivAccrual' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_DivAccrualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_DivAccrualFX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_DivAccrualFXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_DivAccrualFX' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_DivAccrualFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_DivTaxRec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_DivTaxRecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_DivTaxRec' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_DivTaxRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_OthDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_OthDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_OthDebtor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_OthDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_OthCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_OthCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_OthCreditor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_OthCreditorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_ProTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_ProTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_ProTax' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_ProTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_ProDefTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_ProDefTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_ProDefTax' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_ProDefTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_ProDistri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_ProDistriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_ProDistri' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_ProDistriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_MngFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_MngFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_MngFeeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_MngRebateBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_MngRebateBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_MngRebateBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_TrusteeFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_TrusteeFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_TrusteeFeeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_AuditorFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_AuditorFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_AuditorFeeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_CustodianFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_CustodianFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_CustodianFeeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_BrokerageFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_BrokerageFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_BrokerageFeeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_Others() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_OthersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_Others' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_OthersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_Total' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UP_GAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.UP_GAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UP_GAV' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.UP_GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_OthCharges1BF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_OthCharges1BFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_OthCharges1BF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_OthCharges1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_OthCharges2BF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_OthCharges2BFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_OthCharges2BF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_OthCharges2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_LicensesFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_LicensesFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_LicensesFeeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_LicensesFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_GSTRevChargeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_GSTRevChargeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_GSTRevChargeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_GSTRevChargeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_PerfFeeBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_PerfFeeBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_PerfFeeBF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_PerfFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_OthCharges3BF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_OthCharges3BFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_OthCharges3BF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_OthCharges3BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_AUMCharges1BF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_AUMCharges1BFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_AUMCharges1BF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_AUMCharges1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_AUMCharges2BF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_AUMCharges2BFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_AUMCharges2BF' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_AUMCharges2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoGenerateGAV.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablesp_BoGenerateGAV.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsEQT_MVFCNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoGenerateGAV.EQT_MVFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetEQT_MVFCNull()
            Me(Me.tablesp_BoGenerateGAV.EQT_MVFCColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
