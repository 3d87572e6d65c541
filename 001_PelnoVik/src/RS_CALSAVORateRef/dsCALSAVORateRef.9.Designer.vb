Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVORateRef
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexSpecialIndexCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RateB() As Double
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.RateBColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.RateBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubIndexC() As String
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.SubIndexCColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.SubIndexCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RateC() As Double
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.RateCColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.RateCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOIndexTypeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOIndexTypeCalsavo As aaDORDAVIOIndexTypeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOIndexTypeCalsavo = CType(Me.Table,aaDORDAVIOIndexTypeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIndexTypeCalsavo.qIndexTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIndexTypeCalsavo.qIndexTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIndexTypeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIndexTypeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOIndexTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIndexTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOIndexTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIndexTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Category() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOIndexTypeCalsavo.CategoryColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOIndexTypeCalsavo.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetaaBNDInflationIndexRows() As aaBNDInflationIndexRow()
            If (Me.Table.ChildRelations("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo") Is Nothing) Then
                Return New aaBNDInflationIndexRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo")),aaBNDInflationIndexRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexIndexTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexIndexTrn As LorvoVexIndexTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexIndexTrn = CType(Me.Table,LorvoVexIndexTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexIndexTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexIndexTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tableLorvoVexIndexTrn.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexIndexTrn.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Indices() As Double
            Get
                Return CType(Me(Me.tableLorvoVexIndexTrn.IndicesColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexIndexTrn.IndicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight() As Double
            Get
                Return CType(Me(Me.tableLorvoVexIndexTrn.WeightColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexIndexTrn.WeightColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexSpIndexIntRateTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexSpIndexIntRateTrn As LorvoVexSpIndexIntRateTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexSpIndexIntRateTrn = CType(Me.Table,LorvoVexSpIndexIntRateTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexSpIndexIntRateTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexSpIndexIntRateTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tableLorvoVexSpIndexIntRateTrn.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexSpIndexIntRateTrn.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexSpIndexIntRateTrn.RateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexSpIndexIntRateTrn.RateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOPriceCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOPriceCalsavo As aaDORDAVIOPriceCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOPriceCalsavo = CType(Me.Table,aaDORDAVIOPriceCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.PriceDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.PriceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.SourceColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.PriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Del() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.DelColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.DelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YTM() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.YTMColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.YTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sequence() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.SequenceColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_ChangeStockCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_ChangeStockCode As sp_ChangeStockCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_ChangeStockCode = CType(Me.Table,sp_ChangeStockCodeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCurrencyPairCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOCurrencyPairCalsavo As aaDORDAVIOCurrencyPairCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOCurrencyPairCalsavo = CType(Me.Table,aaDORDAVIOCurrencyPairCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.qCurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.qCurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.CurrencyNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.CurrencyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyPairCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOBenchmarkCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOBenchmarkCalsavo As aaDORDAVIOBenchmarkCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOBenchmarkCalsavo = CType(Me.Table,aaDORDAVIOBenchmarkCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBenchmarkCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBenchmarkCalsavo.qBenchmarkCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBenchmarkCalsavo.qBenchmarkCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBenchmarkCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBenchmarkCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOBenchmarkCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBenchmarkCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBenchmarkCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBenchmarkCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetaaDORDAVIORateBenchmarkCalsavoRows() As aaDORDAVIORateBenchmarkCalsavoRow()
            If (Me.Table.ChildRelations("FK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo") Is Nothing) Then
                Return New aaDORDAVIORateBenchmarkCalsavoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo")),aaDORDAVIORateBenchmarkCalsavoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIORateBenchmarkCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIORateBenchmarkCalsavo As aaDORDAVIORateBenchmarkCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIORateBenchmarkCalsavo = CType(Me.Table,aaDORDAVIORateBenchmarkCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.qDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.qDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBenchmarkCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.qBenchmarkCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.qBenchmarkCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.RateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORateBenchmarkCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOBenchmarkCalsavoRow() As aaDORDAVIOBenchmarkCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo")),aaDORDAVIOBenchmarkCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_aaDORDAVIOBenchmarkRateCalsavo_aaDORDAVIOBenchmarkCalsavo"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaBNDInflationIndexRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaBNDInflationIndex As aaBNDInflationIndexDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaBNDInflationIndex = CType(Me.Table,aaBNDInflationIndexDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableaaBNDInflationIndex.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaBNDInflationIndex.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexCode() As String
            Get
                Return CType(Me(Me.tableaaBNDInflationIndex.qIndexCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaBNDInflationIndex.qIndexCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndexValue() As Double
            Get
                Return CType(Me(Me.tableaaBNDInflationIndex.IndexValueColumn),Double)
            End Get
            Set
                Me(Me.tableaaBNDInflationIndex.IndexValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaBNDInflationIndex.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaBNDInflationIndex.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaBNDInflationIndex.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaBNDInflationIndex.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOIndexTypeCalsavoRow() As aaDORDAVIOIndexTypeCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo")),aaDORDAVIOIndexTypeCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_aaDORDAVIOIndexHistory_aaDORDAVIOIndexTypeCalsavo"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGenIndexByIndexBasketDefRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGenIndexByIndexBasketDef As spGenIndexByIndexBasketDefDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGenIndexByIndexBasketDef = CType(Me.Table,spGenIndexByIndexBasketDefDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
