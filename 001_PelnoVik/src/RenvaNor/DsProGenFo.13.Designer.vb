Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Unit() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceMax() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceMin() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email_Status() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_TimeStamp() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_User() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cancelled_TimeStamp() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cancelled_User() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Executed_TimeStamp() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Executed_User() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOInstructionTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOInstructionTrn As FoDORDAVIOInstructionTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOInstructionTrn = CType(Me.Table,FoDORDAVIOInstructionTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepresentativeID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_CurrencyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_BaseCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_BaseCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_AltCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_AltCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_Tenor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_Tenor' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_SpotRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_SpotRate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_StrikeRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_StrikeRate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCI_Yield() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_Yield' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_BuyCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FX_BuyCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_SellCur() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SellCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_BuyRetailAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FX_BuyRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_SellRetailAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SellRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_ExchgRateRetail() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FX_ExchgRateRetail' in table 'FoDORDAVIOInstructionTrn' is DBNul"& _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_SettCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SettCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FX_CurrencyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FX_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
