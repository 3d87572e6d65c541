Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPPIPassFailReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestResult() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPPIPassFailReport.TestResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestResult' in table 'SPPIPassFailReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.TestResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPPIPassFailReport.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'SPPIPassFailReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTestResultNull() As Boolean
            Return Me.IsNull(Me.tableSPPIPassFailReport.TestResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTestResultNull()
            Me(Me.tableSPPIPassFailReport.TestResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableSPPIPassFailReport.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableSPPIPassFailReport.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexDiminutionPriceHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexDiminutionPriceHst As LorvoVexDiminutionPriceHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexDiminutionPriceHst = CType(Me.Table,LorvoVexDiminutionPriceHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPriceHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPriceHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPriceHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPriceHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPriceHst.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPriceHst.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DimUnitPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPriceHst.DimUnitPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPriceHst.DimUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPriceHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPriceHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexDiminutionPriceHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDiminutionPriceHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_RAMEclGenerateRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_RAMEclGenerate As sp_RAMEclGenerateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_RAMEclGenerate = CType(Me.Table,sp_RAMEclGenerateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property facilitycode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.facilitycodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'facilitycode' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.facilitycodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isin() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.isinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isin' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.isinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stockcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.stockcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stockcode' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.stockcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property origindate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.origindateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'origindate' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.origindateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property originexposure() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.originexposureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'originexposure' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.originexposureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property effectiveinterestrate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.effectiveinterestrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'effectiveinterestrate' in table 'sp_RAMEclGenerate' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.effectiveinterestrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currentexposure() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.currentexposureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currentexposure' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.currentexposureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property collateraltypeid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.collateraltypeidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'collateraltypeid' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.collateraltypeidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property collateralvalue() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.collateralvalueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'collateralvalue' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.collateralvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lgdoveride() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.lgdoverideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lgdoveride' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.lgdoverideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property creditstage() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.creditstageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'creditstage' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.creditstageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property manualrating() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.manualratingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manualrating' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.manualratingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property manualratingagency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.manualratingagencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manualratingagency' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.manualratingagencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property maturitydate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.maturitydateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maturitydate' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.maturitydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr1' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr2' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr3' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr4' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr5' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr6' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr7() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr7' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr8() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr8' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr9() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr9' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr10() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr10' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr11() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr11' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr12() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr12' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr13() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr13' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expyr14() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr14' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr14Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
