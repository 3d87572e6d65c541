Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundIncomeDistEventRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ExDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ExDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvestDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ReInvestDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ReInvestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossDistPerUnit() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.GrossDistPerUnitColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.GrossDistPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistributionPerUnit() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.DistributionPerUnitColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.DistributionPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TotalUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinvestAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ReinvestAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ReinvestAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividendEqualization() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.DividendEqualizationColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.DividendEqualizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDistribution() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TotalDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TotalDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableIncome() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TaxableIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.TaxableIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalTaxation() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LocalTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LocalTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignTaxation() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ForeignTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ForeignTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonAllowableExp() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NonAllowableExpColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NonAllowableExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonTaxableInc() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NonTaxableIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NonTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetDistAmount() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NetDistAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NetDistAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPrice() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ExPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ExPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CumPrice() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.CumPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.CumPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBeforeDistribution() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NAVBeforeDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NAVBeforeDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVAfterDistribution() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NAVAfterDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.NAVAfterDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxRate() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.WTHTaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.WTHTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.WTHTaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.WTHTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinvestUnit() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ReinvestUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.ReinvestUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxUnit() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.WTHTaxUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.WTHTaxUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitSplitFactor() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.UnitSplitFactorColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.UnitSplitFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.StatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.StatusDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.StatusDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastApprovedBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastApprovedDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundIncomeDistEvent.LastApprovedDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pBoAAAUPricingTrnGetUmbrellaNAVRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAUPricingTrnGetUmbrellaNAV As pBoAAAUPricingTrnGetUmbrellaNAVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAUPricingTrnGetUmbrellaNAV = CType(Me.Table,pBoAAAUPricingTrnGetUmbrellaNAVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVCrCn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVCrCnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVCrCn' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVCrCnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CrAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrAdj' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CrAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CnAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CnAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CnAdj' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CnAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.ReInvAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReInvAdj' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.ReInvAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IOPCRCNFXAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.IOPCRCNFXAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IOPCRCNFXAdj' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.IOPCRCNFXAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVPool() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVPoolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVPool' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVCrCnPool() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVCrCnPoolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVCrCnPool' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVCrCnPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAdjPool() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CrAdjPoolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrAdjPool' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CrAdjPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CnAdjPool() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CnAdjPoolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CnAdjPool' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.CnAdjPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvAdjPool() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.ReInvAdjPoolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReInvAdjPool' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.ReInvAdjPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IOPCRCNFXAdjPool() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.IOPCRCNFXAdjPoolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IOPCRCNFXAdjPool' in table 'pBoAAAUPricingTrnGetUmbrellaNA"& _ 
                            "V' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.IOPCRCNFXAdjPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitRatio() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.UnitRatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitRatio' in table 'pBoAAAUPricingTrnGetUmbrellaNAV' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.UnitRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVCrCnNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVCrCnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVCrCnNull()
            Me(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.NAVCrCnColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
