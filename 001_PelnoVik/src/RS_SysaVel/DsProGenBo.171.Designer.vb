Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SingleIssueNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SingleIssueNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_FrequencyNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_CouponNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_CouponNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDateNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_ExcelBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_ExcelBasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_HolBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_HolBasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SpreadNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SpreadNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDAdjNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDAdjNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDate4NCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDate4NCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_qBondTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_qBondTypeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SpecialValuationNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SpecialValuationNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_CreditScoreNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_CreditScoreNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_TermNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_TermNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SecuredFlagNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SecuredFlagNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQT_PaidUpCapitalNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQT_PaidUpCapitalNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQT_UnitTrustNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQT_UnitTrustNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_qCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_qCPCodeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_qCshTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_qCshTypeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_ForeignBnkNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_ForeignBnkNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSH_BasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSH_BasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo = CType(Me.Table,aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo.qCPCodeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spTransferFXGainsRow
        Inherits Global.System.Data.DataRow
        
        Private tablespTransferFXGains As spTransferFXGainsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespTransferFXGains = CType(Me.Table,spTransferFXGainsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.TBDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBDate' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.TBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.DebitGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitGL' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.DebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.CreditGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditGL' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.CreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.TransferAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferAmt' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.TransferAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.UnitCheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitCheck' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.UnitCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLAssetAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.DebitGLAssetAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitGLAssetAcc' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.DebitGLAssetAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLAssetAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespTransferFXGains.CreditGLAssetAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditGLAssetAcc' in table 'spTransferFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespTransferFXGains.CreditGLAssetAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBDateNull() As Boolean
            Return Me.IsNull(Me.tablespTransferFXGains.TBDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBDateNull()
            Me(Me.tablespTransferFXGains.TBDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespTransferFXGains.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablespTransferFXGains.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
