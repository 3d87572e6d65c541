Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptPriceStandeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChangeChk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.PriceChangeChkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeChk' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.PriceChangeChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGainBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CshFXNGainBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshFXNGainBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CshFXNGainBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGain() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CshFXNGainColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshFXNGain' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CshFXNGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TranPnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPnL' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TranPnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnrealisedGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGains' in table 'spRptPriceStandee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnrealisedGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.NAVBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.NAVBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManJournal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.ManJournalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManJournal' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.ManJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckZeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZero' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FaceValueBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FaceValueBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValue' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueTran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.FaceValueTranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueTran' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.FaceValueTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SecCostBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SecCostBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SecCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCost' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SecCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostTran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.SecCostTranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostTran' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.SecCostTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZeroAll() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckZeroAllColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZeroAll' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckZeroAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckTB' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckBSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBS' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.CheckBFTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBFTB' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.CheckBFTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TotalUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnits' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnitsBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TotalUnitsBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnitsBF' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TotalUnitsBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsReInvestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReInvest' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsRedeemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsRedeem' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.UnitsBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarCreated' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarReinvestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarReinvest' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarRedeemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarRedeem' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DollarBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarBonus' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.GAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GAV' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityLoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.EquityLocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquityLoc' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.EquityLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityFXN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.EquityFXNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquityFXN' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.EquityFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondLoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BondLocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondLoc' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BondLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondFXN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.BondFXNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondFXN' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.BondFXNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trusts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.TrustsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trusts' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.TrustsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Repo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.RepoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repo' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.RepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespRptPriceStandee.DevMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevMV' in table 'spRptPriceStandee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptPriceStandee.DevMVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
