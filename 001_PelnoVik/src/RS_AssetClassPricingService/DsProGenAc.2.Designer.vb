Option Strict Off
Option Explicit On

Namespace RS_AssetClassPricingService
Partial Public Class DsProGenAc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetACPoolDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetACPoolDetails As sp_GetACPoolDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Unit() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetACPoolDetails.UnitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'sp_GetACPoolDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetACPoolDetails.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPoolValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.PoolValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPoolValueNull()
            Me(Me.tablesp_GetACPoolDetails.PoolValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.MarketValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueNull()
            Me(Me.tablesp_GetACPoolDetails.MarketValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.CashValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashValueNull()
            Me(Me.tablesp_GetACPoolDetails.CashValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCapitalNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.CapitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCapitalNull()
            Me(Me.tablesp_GetACPoolDetails.CapitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotPoolTVNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.TotPoolTVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotPoolTVNull()
            Me(Me.tablesp_GetACPoolDetails.TotPoolTVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPoolRatioNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.PoolRatioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPoolRatioNull()
            Me(Me.tablesp_GetACPoolDetails.PoolRatioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPoolPriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.PoolPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPoolPriceNull()
            Me(Me.tablesp_GetACPoolDetails.PoolPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetACPoolDetails.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitNull()
            Me(Me.tablesp_GetACPoolDetails.UnitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAACPoolPriceCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAACPoolPriceCalsavo As BoAAAACPoolPriceCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAACPoolPriceCalsavo = CType(Me.Table,BoAAAACPoolPriceCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPoolID() As String
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.qPoolIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.qPoolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashPool() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.CashPoolColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.CashPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool2() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool2Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool3() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool3Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool4() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool4Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool5() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool5Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool6() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool6Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool7() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool7Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool8() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool8Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool9() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool9Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool10() As Double
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.Pool10Column),Double)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.Pool10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraPool() As String
            Get
                Return CType(Me(Me.tableBoAAAACPoolPriceCalsavo.ExtraPoolColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAACPoolPriceCalsavo.ExtraPoolColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAACUnitPricingTrnSelectNAVNStrategy As pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy = CType(Me.Table,pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uFundCode() As String
            Get
                Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.uFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.uFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.GAVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashPool() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.CashPoolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPool' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.CashPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool2' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool3' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool4' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pool5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pool5' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pool6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pool6' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pool7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pool7' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pool8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pool8' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pool9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pool9' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pool10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pool10' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraPool() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.ExtraPoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraPool' in table 'pBoAAAACUnitPricingTrnSelectNAVNStrategy"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.ExtraPoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashPoolNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.CashPoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashPoolNull()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.CashPoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPool2Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPool2Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPool3Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPool3Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPool4Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPool4Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPool5Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPool5Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.Pool5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispool6Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpool6Null()
            Me(Me.tablepBoAAAACUnitPricingTrnSelectNAVNStrategy.pool6Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
