Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qEqtLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qEqtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBndLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCshLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qDerLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IssuedSizeColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_qIntSector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_qDerType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_qDerType' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_CPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_CPCode' in table 'pLorvoVexPositionMstHstSelectMstNProdDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_Exchange() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_Exchange' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_MaturityDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_MaturityDate' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                            "rodDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_DerTypeDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_DerTypeDescription' in table 'pLorvoVexPositionMstHstSele"& _ 
                            "ctMstNProdDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_qRank() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_qRank' in table 'pLorvoVexPositionMstHstSelectMstNProdDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_SingleIssue() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SingleIssue' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                            "Detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_Frequency() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Frequency' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                            "Detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_Coupon() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Coupon' in table 'pLorvoVexPositionMstHstSelectMstNProdDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_MaturityDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MaturityDate' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                            "rodDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_ExcelBasis() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ExcelBasis' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                            "Detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_HolBasis() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_HolBasis' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_Spread() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Spread' in table 'pLorvoVexPositionMstHstSelectMstNProdDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_LCDAdj() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_NCDAdj() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_NCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_LCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCD' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
