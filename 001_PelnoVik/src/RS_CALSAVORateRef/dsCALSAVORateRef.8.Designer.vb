Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVORateRef
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexInterestRateCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParZero() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo.ParZeroColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo.ParZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _0Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._0DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._0DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _1Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._1DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._1DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._7DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._7DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _30Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._30DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._30DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _60Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._60DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._60DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _91Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._91DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._91DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _182Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._182DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._182DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _275Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._275DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._275DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _360Day() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._360DayColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._360DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _1Year() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._1YearColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._1YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _2Year() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._2YearColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._2YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _3Year() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._3YearColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._3YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _5Year() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._5YearColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._5YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7Year() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._7YearColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._7YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _10Year() As Double
            Get
                Return CType(Me(Me.tableLorvoVexInterestRateCalsavo._10YearColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexInterestRateCalsavo._10YearColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOFloatIndexRateCALSAVOSelectRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOFloatIndexRateCALSAVOSelect As paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect = CType(Me.Table,paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Row() As Long
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.RowColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row' in table 'paaDORDAVIOFloatIndexRateCALSAVOSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.RowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.ValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValDate' in table 'paaDORDAVIOFloatIndexRateCALSAVOSelect' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.ValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.FloatIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FloatIndex' in table 'paaDORDAVIOFloatIndexRateCALSAVOSelect' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.FloatIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.tColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't' in table 'paaDORDAVIOFloatIndexRateCALSAVOSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bid() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.BidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bid' in table 'paaDORDAVIOFloatIndexRateCALSAVOSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.BidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Offer() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.OfferColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Offer' in table 'paaDORDAVIOFloatIndexRateCALSAVOSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.OfferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRowNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.RowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRowNull()
            Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.RowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValDateNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.ValDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValDateNull()
            Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.ValDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFloatIndexNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.FloatIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFloatIndexNull()
            Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.FloatIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.tColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettNull()
            Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.tColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBidNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.BidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBidNull()
            Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.BidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOfferNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.OfferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOfferNull()
            Me(Me.tablepaaDORDAVIOFloatIndexRateCALSAVOSelect.OfferColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexIndexTrnCalcIndexReturnRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexIndexTrnCalcIndexReturn As pLorvoVexIndexTrnCalcIndexReturnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexIndexTrnCalcIndexReturn = CType(Me.Table,pLorvoVexIndexTrnCalcIndexReturnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.ValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValDate' in table 'pLorvoVexIndexTrnCalcIndexReturn' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.ValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.LastValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastValDate' in table 'pLorvoVexIndexTrnCalcIndexReturn' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.LastValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndexFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndexFlag' in table 'pLorvoVexIndexTrnCalcIndexReturn' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndexReturn() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexReturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndexReturn' in table 'pLorvoVexIndexTrnCalcIndexReturn' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexIndexTrnCalcIndexReturn.ValDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValDateNull()
            Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.ValDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastValDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexIndexTrnCalcIndexReturn.LastValDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastValDateNull()
            Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.LastValDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIndexFlagNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIndexFlagNull()
            Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIndexReturnNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIndexReturnNull()
            Me(Me.tablepLorvoVexIndexTrnCalcIndexReturn.IndexReturnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexSpecialIndexCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexSpecialIndexCalsavo As LorvoVexSpecialIndexCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexSpecialIndexCalsavo = CType(Me.Table,LorvoVexSpecialIndexCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexType() As String
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.qIndexTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.qIndexTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InceptionDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.InceptionDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.InceptionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinancialYearEnd() As Date
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.FinancialYearEndColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.FinancialYearEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchmarkPlus() As Double
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.BenchmarkPlusColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.BenchmarkPlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundDec() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.RoundDecColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.RoundDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubIndexA() As String
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.SubIndexAColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.SubIndexAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RateA() As Double
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.RateAColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.RateAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubIndexB() As String
            Get
                Return CType(Me(Me.tableLorvoVexSpecialIndexCalsavo.SubIndexBColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexSpecialIndexCalsavo.SubIndexBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
