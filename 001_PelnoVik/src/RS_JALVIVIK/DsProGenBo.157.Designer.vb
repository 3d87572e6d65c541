Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_Exchange() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_Exchange' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_MaturityDate' in table 'pLorvoVexPositionMstHstSelectMstNPro"& _ 
                            "dDetail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_DerTypeDescription' in table 'pLorvoVexPositionMstHstSelect"& _ 
                            "MstNProdDetail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_qRank' in table 'pLorvoVexPositionMstHstSelectMstNProdDetai"& _ 
                            "l' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Frequency' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                            "etail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Coupon' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MaturityDate' in table 'pLorvoVexPositionMstHstSelectMstNPro"& _ 
                            "dDetail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ExcelBasis' in table 'pLorvoVexPositionMstHstSelectMstNPro"& _ 
                            "dDetail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_HolBasis' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                            "tail' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Spread' in table 'pLorvoVexPositionMstHstSelectMstNProdDetai"& _ 
                            "l' is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_NCD' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_MaturityDate4NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MaturityDate4NCD' in table 'pLorvoVexPositionMstHstSelect"& _ 
                            "MstNProdDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_qBondType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_qBondType' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                            "Detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_SpecialValuation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SpecialValuation' in table 'pLorvoVexPositionMstHstSelectMs"& _ 
                            "tNProdDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_CreditScore() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_CreditScore' in table 'pLorvoVexPositionMstHstSelectMstNPro"& _ 
                            "dDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_Term() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Term' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_SecuredFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SecuredFlag' in table 'pLorvoVexPositionMstHstSelectMstNPro"& _ 
                            "dDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_PaidUpCapital() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_PaidUpCapital' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                            "rodDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_UnitTrust() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_UnitTrust' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_qCPCode' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_qCshType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_qCshType' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_ForeignBnk() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_ForeignBnk' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                            "Detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_Basis() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_Basis' in table 'pLorvoVexPositionMstHstSelectMstNProdDetai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_qDerTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_qDerTypeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_CPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_CPCodeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_ExchangeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_ExchangeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_MaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_MaturityDateNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_DerTypeDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_DerTypeDescriptionNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_qRankNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_qRankNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
