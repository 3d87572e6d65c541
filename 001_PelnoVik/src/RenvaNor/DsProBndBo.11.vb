' Defines strongly typed DataRow classes nested in the DsProBndBo DataSet, each giving named,
' typed access to one table's columns through a reference to the row's owning typed DataTable. A
' row is built only by its Friend constructor, which receives a DataRowBuilder when its table
' creates the row, runs the base DataRow constructor so Me.Table is set, and then casts Me.Table
' to the matching typed table. Every typed property and Is...Null or Set...Null method uses that
' table reference to pick a column object and then calls the base DataRow indexer or IsNull, so
' the constructor's cast must succeed before any member works. Getters turn a stored DBNull into
' an exception rather than a default value, so callers test the Is...Null method first where one
' exists.
Namespace RenvaNor
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetBndMstStockViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvgCostNull() As Boolean
            ' Returns True when the AvgCost cell holds DBNull, by passing the column object from
            ' the row's typed table to the base DataRow.IsNull; it reads the cell without a cast,
            ' so it does not throw on a null cell the way a CType read does.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.AvgCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvgCostNull()
            ' Writes Convert.DBNull, which is DBNull.Value, so IsAvgCostNull returns True
            ' afterwards; as an ordinary indexer write it raises the table's ColumnChanging and
            ' ColumnChanged events and can move an Unchanged row to Modified.
            Me(Me.tablesp_GetBndMstStockView.AvgCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvgCostSCNull() As Boolean
            ' AvgCostSC has its own null state; for example a row holding AvgCost 12.5 and a
            ' DBNull AvgCostSC gives IsAvgCostNull False and IsAvgCostSCNull True.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.AvgCostSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvgCostSCNull()
            ' Clears only the AvgCostSC cell; AvgCost and every other column of the row keep their
            ' values.
            Me(Me.tablesp_GetBndMstStockView.AvgCostSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' The column object is fetched from the table reference on each call rather than held
            ' by the row itself.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            Me(Me.tablesp_GetBndMstStockView.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnGnLNull() As Boolean
            ' IsNull tests for DBNull only, so a stored 0 or an empty string in UnGnL counts as a
            ' value and this returns False for either.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.UnGnLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnGnLNull()
            Me(Me.tablesp_GetBndMstStockView.UnGnLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTTradeNull() As Boolean
            ' Reports DBNull for TTrade without reading the value through a typed getter, so it
            ' works whatever the column's data type is.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.TTradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTTradeNull()
            Me(Me.tablesp_GetBndMstStockView.TTradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenorNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.TenorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenorNull()
            ' Nulling Tenor and then assigning a value makes IsTenorNull False again; the row's
            ' original version is held separately by DataRow until AcceptChanges is called.
            Me(Me.tablesp_GetBndMstStockView.TenorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPVBPNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.PVBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPVBPNull()
            ' The write goes through the base indexer with a DataColumn key, which throws
            ' ArgumentException if that column does not belong to this row's table.
            Me(Me.tablesp_GetBndMstStockView.PVBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.FundCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            ' Like the other helpers in this class, this adds no logic beyond a direct indexer
            ' write, so it behaves the same as assigning DBNull to the FundCurrency column
            ' yourself.
            Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_ECLUpdateMstSPPIRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned only in the constructor; the class
        ''' declares no column properties, so cells of this row are reached only through inherited
        ''' DataRow members such as the indexer or ItemArray.
        ''' </summary>
        Private tablesp_ECLUpdateMstSPPI As sp_ECLUpdateMstSPPIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor takes the builder supplied when the table creates a row and
            ' attaches the row to that table, so Me.Table is already set when the next line reads
            ' it.
            MyBase.New(rb)
            Me.tablesp_ECLUpdateMstSPPI = CType(Me.Table,sp_ECLUpdateMstSPPIDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_PSECL_UpdateMstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same shape as sp_ECLUpdateMstSPPIRow: only the table reference is held and no typed
        ''' columns are declared, so the constructor's cast is the only type check this class makes.
        ''' </summary>
        Private tablesp_PSECL_UpdateMst As sp_PSECL_UpdateMstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_PSECL_UpdateMst = CType(Me.Table,sp_PSECL_UpdateMstDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAASPPIHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every property of this row reads its column object from this field, so it has to be set,
        ''' as the constructor does, before any property is used.
        ''' </summary>
        Private tableBoAAASPPIHst As BoAAASPPIHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAASPPIHst = CType(Me.Table,BoAAASPPIHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' No Try block here: a DBNull HistoryDate makes CType raise a plain
                ' InvalidCastException rather than StrongTypingException, and this class has no
                ' IsHistoryDateNull, so a null test has to use the base IsNull.
                Return CType(Me(Me.tableBoAAASPPIHst.HistoryDateColumn),Date)
            End Get
            Set
                ' Assigning a Date never stores DBNull, so once this is set the getter can read
                ' the cell back without throwing.
                Me(Me.tableBoAAASPPIHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Even for String, CType of DBNull throws InvalidCastException instead of
                ' returning Nothing, so a blank stock code has to be stored as an empty string,
                ' not as null, for this getter to read it.
                Return CType(Me(Me.tableBoAAASPPIHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                ' Returns the ISINCode text exactly as stored, with no trimming or format check.
                Return CType(Me(Me.tableBoAAASPPIHst.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                ' StockName in this class is read without a Try block, unlike the report classes
                ' below, so DBNull surfaces as InvalidCastException.
                Return CType(Me(Me.tableBoAAASPPIHst.StockNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SPPITestResult() As String
            Get
                ' The result text is returned unchanged; this row does not interpret it, so any
                ' string written by the setter reads back as is.
                Return CType(Me(Me.tableBoAAASPPIHst.SPPITestResultColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.SPPITestResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' KeyInDate and KeyInBy follow the same pattern: direct CType reads that throw on
                ' DBNull and direct writes through the indexer.
                Return CType(Me(Me.tableBoAAASPPIHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ECLDiminutionReportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference used by all nine properties below to find their columns.
        ''' </summary>
        Private tableECLDiminutionReport As ECLDiminutionReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableECLDiminutionReport = CType(Me.Table,ECLDiminutionReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' HistoryDate is read without a Try block, so DBNull raises InvalidCastException;
                ' in this class only StockName gets the StrongTypingException wrapper and the
                ' Is/Set null helpers.
                Return CType(Me(Me.tableECLDiminutionReport.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableECLDiminutionReport.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableECLDiminutionReport.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' ParcelID is typed String, so numeric-looking IDs come back as text and compare
                ' as text, e.g. "10" orders before "9".
                Return CType(Me(Me.tableECLDiminutionReport.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' The Decimal getters convert through VB's CType on Object, which unboxes a stored
                ' Decimal and converts other numeric types, but still throws InvalidCastException
                ' on DBNull.
                Return CType(Me(Me.tableECLDiminutionReport.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableECLDiminutionReport.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableECLDiminutionReport.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                ' This row enforces no relation between Diminution, CostFC and MarketValueFC; each
                ' property reads and writes its own cell independently.
                Return CType(Me(Me.tableECLDiminutionReport.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' When StockName is DBNull the cast throws InvalidCastException, which is
                    ' caught and rethrown below; for example a row whose StockName was cleared
                    ' with SetStockNameNull throws StrongTypingException here, while
                    ' IsStockNameNull on the same row returns True.
                    Return CType(Me(Me.tableECLDiminutionReport.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, and the caught
                    ' InvalidCastException becomes the InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'ECLDiminutionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableECLDiminutionReport.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            ' Checking this first avoids the exception from the StockName getter: for a null cell
            ' this returns True, and reading StockName would throw.
            Return Me.IsNull(Me.tableECLDiminutionReport.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' After this write IsStockNameNull returns True and the StockName getter throws
            ' StrongTypingException until a new string is assigned.
            Me(Me.tableECLDiminutionReport.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SPPIPassFailReportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference shared by the nine properties and four null helpers of this row.
        ''' </summary>
        Private tableSPPIPassFailReport As SPPIPassFailReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPPIPassFailReport = CType(Me.Table,SPPIPassFailReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' HistoryDate through MarketValueFC have no null handling and throw
                ' InvalidCastException on DBNull; TestResult and StockName are the only two
                ' columns here that can be tested for null and cleared.
                Return CType(Me(Me.tableSPPIPassFailReport.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableSPPIPassFailReport.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableSPPIPassFailReport.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tableSPPIPassFailReport.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableSPPIPassFailReport.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableSPPIPassFailReport.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableSPPIPassFailReport.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPIPassFailReport.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestResult() As String
            Get
                Try 
                    ' A DBNull TestResult is turned into StrongTypingException here; for example a
                    ' row whose TestResult cell is DBNull returns True from IsTestResultNull and
                    ' throws on this getter.
                    Return CType(Me(Me.tableSPPIPassFailReport.TestResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestResult' in table 'SPPIPassFailReport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning any string, including an empty one, makes IsTestResultNull return
                ' False; only SetTestResultNull stores DBNull.
                Me(Me.tableSPPIPassFailReport.TestResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' Same wrapper as TestResult, with this column's name in the message, so the
                    ' two failures can be told apart.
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
            ' Tests the cell directly, so it returns the right answer even when the TestResult
            ' getter would throw.
            Return Me.IsNull(Me.tableSPPIPassFailReport.TestResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTestResultNull()
            ' Clears TestResult only; StockName and the numeric columns are unchanged.
            Me(Me.tableSPPIPassFailReport.TestResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            ' Returns True for DBNull only; an empty StockName string gives False here and reads
            ' back without an exception.
            Return Me.IsNull(Me.tableSPPIPassFailReport.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' After this, StockName throws StrongTypingException on read until a string is
            ' assigned again.
            Me(Me.tableSPPIPassFailReport.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexDiminutionPriceHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference used by the six properties of this row.
        ''' </summary>
        Private tableLorvoVexDiminutionPriceHst As LorvoVexDiminutionPriceHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails if the row was built for a table other than
            ' LorvoVexDiminutionPriceHstDataTable.
            Me.tableLorvoVexDiminutionPriceHst = CType(Me.Table,LorvoVexDiminutionPriceHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' HistoryDate has no null wrapper or helper in this class, so a DBNull cell throws
                ' InvalidCastException on read.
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
                ' qMasterID is stored and returned as text; this row makes no lookup against any
                ' other table.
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
                ' DimUnitPrice is Double while the report classes use Decimal amounts, so moving
                ' values between them needs an explicit conversion and can pick up binary
                ' rounding, since for example 0.1 has no exact Double form.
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
                ' KeyInDate and KeyInBy are plain reads with no Try block, so a DBNull in either
                ' throws InvalidCastException.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Keeps the typed table so the four properties below can reach facilitycodeColumn and
            ' the other columns without casting Me.Table on every access.
            Me.tablesp_RAMEclGenerate = CType(Me.Table,sp_RAMEclGenerateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property facilitycode() As String
            Get
                Try 
                    ' All four properties of this class wrap the read in Try, so DBNull in any of
                    ' them raises StrongTypingException naming the column and sp_RAMEclGenerate;
                    ' the base IsNull on the same column object tests for it without an exception.
                    Return CType(Me(Me.tablesp_RAMEclGenerate.facilitycodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'facilitycode' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes the string as given, with no check on the facility code's
                ' content.
                Me(Me.tablesp_RAMEclGenerate.facilitycodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isin() As String
            Get
                Try 
                    ' isin and stockcode are separate cells; a row can hold text in one and DBNull
                    ' in the other, and only the null one throws on read.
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
                    ' origindate is typed String, so the getter returns the stored text with no
                    ' date parsing; callers needing a Date have to convert it themselves and
                    ' handle text that does not parse.
                    Return CType(Me(Me.tablesp_RAMEclGenerate.origindateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'origindate' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any text is accepted, including strings that are not dates, because this
                ' property and its column are String.
                Me(Me.tablesp_RAMEclGenerate.origindateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
