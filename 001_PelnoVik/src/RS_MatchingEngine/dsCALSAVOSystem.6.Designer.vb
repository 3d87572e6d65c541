Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexChargesCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexChargesCode As LorvoVexChargesCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrenyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexChargesCode.CurrenyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrenyType' in table 'LorvoVexChargesCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexChargesCode.CurrenyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseField() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexChargesCode.BaseFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseField' in table 'LorvoVexChargesCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexChargesCode.BaseFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexChargesCode.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexChargesCode.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexChargesCode.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexChargesCode.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFixAmountNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexChargesCode.FixAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFixAmountNull()
            Me(Me.tableLorvoVexChargesCode.FixAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexChargesCode.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRateNull()
            Me(Me.tableLorvoVexChargesCode.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrenyTypeNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexChargesCode.CurrenyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrenyTypeNull()
            Me(Me.tableLorvoVexChargesCode.CurrenyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBaseFieldNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexChargesCode.BaseFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBaseFieldNull()
            Me(Me.tableLorvoVexChargesCode.BaseFieldColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOTranMethodCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOTranMethodCalsavo As aaDORDAVIOTranMethodCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOTranMethodCalsavo = CType(Me.Table,aaDORDAVIOTranMethodCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOTranMethodCalsavo.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTranMethodCalsavo.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranMethodDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTranMethodCalsavo.TranMethodDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTranMethodCalsavo.TranMethodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOTranMethodCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTranMethodCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTranMethodCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTranMethodCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOTransactionCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOTransactionCalsavo As aaDORDAVIOTransactionCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOTransactionCalsavo = CType(Me.Table,aaDORDAVIOTransactionCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.TrnDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.TrnDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTrnCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.EPFTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.EPFTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTrnCodeRev() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.EPFTrnCodeRevColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.EPFTrnCodeRevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RunNoPrefix() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.RunNoPrefixColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.RunNoPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvClassification() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.EInvClassificationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.EInvClassificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTransactionCalsavo.TaxTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTransactionCalsavo.TaxTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOInvestmentTypeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOInvestmentTypeCalsavo As aaDORDAVIOInvestmentTypeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOInvestmentTypeCalsavo = CType(Me.Table,aaDORDAVIOInvestmentTypeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TypeInv() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.TypeInvColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.TypeInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Category() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.CategoryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubCategory() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.SubCategoryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.SubCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOInvestmentTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOTransactionCalsavoListRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOTransactionCalsavoList As paaDORDAVIOTransactionCalsavoListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOTransactionCalsavoList = CType(Me.Table,paaDORDAVIOTransactionCalsavoListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoList.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoList.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoList.TrnDescColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoList.TrnDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTrnCode() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoList.EPFTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoList.EPFTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTrnCodeRev() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoList.EPFTrnCodeRevColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoList.EPFTrnCodeRevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RunNoPrefix() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoList.RunNoPrefixColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoList.RunNoPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvClassification() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoList.EInvClassificationColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoList.EInvClassificationColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOProductTypeCalsavoLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOProductTypeCalsavoLookUp As paaDORDAVIOProductTypeCalsavoLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOProductTypeCalsavoLookUp = CType(Me.Table,paaDORDAVIOProductTypeCalsavoLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOTransactionCalsavoCorpLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOTransactionCalsavoCorpLookUp As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp = CType(Me.Table,paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp.TrnDescColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOTransactionCalsavoCorpLookUp.TrnDescColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_DynamicSQLRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_DynamicSQL As sp_DynamicSQLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_DynamicSQL = CType(Me.Table,sp_DynamicSQLDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOProductTypeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOProductTypeCalsavo As aaDORDAVIOProductTypeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOProductTypeCalsavo = CType(Me.Table,aaDORDAVIOProductTypeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOProductTypeCalsavo.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOProductTypeCalsavo.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductTypeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOProductTypeCalsavo.ProductTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOProductTypeCalsavo.ProductTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOProductTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOProductTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOProductTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOProductTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOProductTypeCalsavo.ValMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValMethod' in table 'aaDORDAVIOProductTypeCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOProductTypeCalsavo.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValMethodNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOProductTypeCalsavo.ValMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValMethodNull()
            Me(Me.tableaaDORDAVIOProductTypeCalsavo.ValMethodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pBoAAAPHMSettLegSelectByCPCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAPHMSettLegSelectByCPCode As pBoAAAPHMSettLegSelectByCPCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAPHMSettLegSelectByCPCode = CType(Me.Table,pBoAAAPHMSettLegSelectByCPCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Return CType(Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.TrnDescColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.TrnDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettLeg() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.SettLegColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettLeg' in table 'pBoAAAPHMSettLegSelectByCPCode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAPHMSettLegSelectByCPCode.SettLegColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
