' Provides typed row classes nested in the DsProGenBo data set. Each class exposes its table's
' columns as properties that read and write through the inherited DataRow indexer. The row
' constructors take a DataRowBuilder, cast Me.Table to the matching typed table and keep it in a
' private field, and every accessor looks up its DataColumn on that field. Getters convert the
' stored Object with CType; some wrap the resulting InvalidCastException in a
' StrongTypingException that names the column and table. Paired IsXNull and SetXNull methods test
' for and store DBNull, so callers should test a nullable column before reading it.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor under Just My Code. The
        ''' getter has no Try block, so if the cell holds DBNull, CType raises a bare
        ''' InvalidCastException rather than the StrongTypingException used for CPName below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.qCPCodeColumn),String)
            End Get
            Set
                ' Writing through the indexer rather than a field lets the DataRow record the
                ' edit, so an Unchanged row becomes Modified and the table's column-change events
                ' fire. The column's DataType decides whether the value can be stored.
                Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CPName is read inside a Try because the cell may hold DBNull, which CType cannot turn
        ''' into a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Try 
                    ' For a stored String, CType returns it as is, and an empty string stays
                    ' empty. Only DBNull or a value of another non-convertible type reaches the
                    ' Catch.
                    Return CType(Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated, and e is kept as the inner
                    ' exception. The message names both the column and the table, so a caller can
                    ' tell which field was null without inspecting the row.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPName' in table 'LorvoVexPositionTrn_CPListByTradeDate_EQTSBL'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True for DBNull without throwing, so this is the guard to call
        ''' before CPName. For example, a row whose CPName cell is DBNull gives True here, and
        ''' reading CPName would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCPNameNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same singleton as DBNull.Value. After this call IsCPNameNull
        ''' returns True, and the CPName getter throws until a String is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCPNameNull()
            Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_UpdateStockCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table already cast to its typed class, so later members need not recast
        ''' Me.Table.
        ''' </summary>
        Private tablesp_UpdateStockCode As sp_UpdateStockCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to the builder's table, which is why Me.Table is
            ' already set on the next line.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the row's table is not an
            ' sp_UpdateStockCodeDataTable, so a row of this class can only live in that table
            ' type.
            Me.tablesp_UpdateStockCode = CType(Me.Table,sp_UpdateStockCodeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexCashFXAvgCostHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference used by the five column properties of this class. It is assigned
        ''' only in the constructor.
        ''' </summary>
        Private tableLorvoVexCashFXAvgCostHst As LorvoVexCashFXAvgCostHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Me.Table is populated by this base call; the cast on the next line depends on it.
            MyBase.New(rb)
            Me.tableLorvoVexCashFXAvgCostHst = CType(Me.Table,LorvoVexCashFXAvgCostHstDataTable)
        End Sub
        
        ''' <summary>
        ''' This class has no IsNull or SetNull helpers and no Try blocks, so every getter here
        ''' assumes a non-null cell. A DBNull ValueDate surfaces as InvalidCastException from CType
        ''' to Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                ' Date is a value type, so CType cannot yield Nothing for a null cell and throws
                ' instead.
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Returns the stored String unchanged; no trimming or case change is applied on
                ' read or write.
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCurrency() As String
            Get
                ' Stored and returned as plain text; the row does not check UnitCurrency against
                ' any list of currencies.
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.UnitCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.UnitCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                ' CType unboxes the stored Decimal exactly. For example, a cell holding 1250.75
                ' returns 1250.75, with no binary floating-point rounding.
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.UnitsColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed into the indexer. If the column's DataType differs, the
                ' DataRow converts it or throws when storing.
                Me(Me.tableLorvoVexCashFXAvgCostHst.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCostFC() As Decimal
            Get
                ' AvgCostFC is only stored and returned. The row does not derive it from Units or
                ' any other column.
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.AvgCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.AvgCostFCColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGenCashFXAvgCostRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row. This class exposes no column accessors, so only the
        ''' constructor below sets the field.
        ''' </summary>
        Private tablespGenCashFXAvgCost As spGenCashFXAvgCostDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casting here rather than on each access means a row attached to the wrong table type
            ' fails once, at construction.
            Me.tablespGenCashFXAvgCost = CType(Me.Table,spGenCashFXAvgCostDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGetPortHoldingMatchRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every accessor and null helper in this class resolves its column through this field.
        ''' </summary>
        Private tablespGetPortHoldingMatch As spGetPortHoldingMatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetPortHoldingMatch = CType(Me.Table,spGetPortHoldingMatchDataTable)
        End Sub
        
        ''' <summary>
        ''' Every column of this row is read inside a Try and has an IsNull and SetNull pair, so any
        ''' of these cells may hold DBNull. Test with the matching IsXNull method before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message embeds the column and table names, and e keeps the original cast
                    ' failure as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as qFundCode: a DBNull cell becomes a StrongTypingException rather than
        ''' Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal cannot represent a missing value. A DBNull AdjUFV therefore throws instead of
        ''' returning 0, so a null cell is never mistaken for zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.AdjUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjUFV' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.AdjUFVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CurUFV is read and written independently of AdjUFV and ExtUFV; assigning one leaves the
        ''' others unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.CurUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurUFV' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.CurUFVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExtUFV follows the same DBNull handling as the other Decimal columns in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.ExtUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtUFV' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.ExtUFVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DiffCheck is only stored and returned. The row does not compute it from AdjUFV, CurUFV
        ''' or ExtUFV, so changing those through their setters leaves DiffCheck as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiffCheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.DiffCheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiffCheck' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.DiffCheckColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExtFundCode sits beside qFundCode as a separate column; the row does not compare or
        ''' synchronise the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.ExtFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtFundCode' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.ExtFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExtStockCode is likewise independent of qStockCode; any matching between them is outside
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.ExtStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtStockCode' in table 'spGetPortHoldingMatch' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.ExtStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName is free text with the same DBNull-to-StrongTypingException translation as the
        ''' code columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockName may be DBNull; test IsStockNameNull first when the value is optional for the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecDesc is returned exactly as stored, with no length or content checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.SecDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecDesc' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.SecDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency is kept as a String and is not validated or linked to UnitCurrency in any
        ''' other row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'spGetPortHoldingMatch' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qProductType is read as a String; the row applies no check against a set of allowed
        ''' product types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.qProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'spGetPortHoldingMatch' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MatchStatus is stored as free text, and the row keeps no fixed set of permitted status
        ''' values. Callers comparing it should check IsMatchStatusNull first, since reading a
        ''' DBNull status throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.MatchStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchStatus' in table 'spGetPortHoldingMatch' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.MatchStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only for DBNull. An empty string in qFundCode is not null and gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Marks qFundCode as missing. Afterwards IsqFundCodeNull returns True and the qFundCode
        ''' getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablespGetPortHoldingMatch.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use as the guard before reading qStockCode, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.qStockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tablespGetPortHoldingMatch.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes a missing AdjUFV from a stored 0. A cell holding 0 gives False here and
        ''' reads back as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAdjUFVNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.AdjUFVColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than 0, so later reads of AdjUFV throw until a Decimal is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAdjUFVNull()
            Me(Me.tablespGetPortHoldingMatch.AdjUFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CurUFV; check it before the getter, which has no Nothing value to return
        ''' for a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurUFVNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.CurUFVColumn)
        End Function
        
        ''' <summary>
        ''' Clears CurUFV to DBNull; the row state changes just as for an ordinary assignment
        ''' through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurUFVNull()
            Me(Me.tablespGetPortHoldingMatch.CurUFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ExtUFV, independent of the null state of the other Decimal columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtUFVNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.ExtUFVColumn)
        End Function
        
        ''' <summary>
        ''' Sets ExtUFV to DBNull without touching AdjUFV, CurUFV or DiffCheck.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtUFVNull()
            Me(Me.tablespGetPortHoldingMatch.ExtUFVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DiffCheck holds DBNull. Because DiffCheck is never derived here, a null
        ''' DiffCheck can sit beside non-null UFV values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDiffCheckNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.DiffCheckColumn)
        End Function
        
        ''' <summary>
        ''' Clears only DiffCheck; nothing in this row recalculates it afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDiffCheckNull()
            Me(Me.tablespGetPortHoldingMatch.DiffCheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ExtFundCode before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.ExtFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ExtFundCode; qFundCode is unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtFundCodeNull()
            Me(Me.tablespGetPortHoldingMatch.ExtFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ExtStockCode before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.ExtStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ExtStockCode; qStockCode is unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtStockCodeNull()
            Me(Me.tablespGetPortHoldingMatch.ExtStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for FundName, separate from the fund code columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.FundNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears FundName to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablespGetPortHoldingMatch.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockName to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablespGetPortHoldingMatch.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SecDesc; an empty description is not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecDescNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.SecDescColumn)
        End Function
        
        ''' <summary>
        ''' Clears SecDesc to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecDescNull()
            Me(Me.tablespGetPortHoldingMatch.SecDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockCurrency.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockCurrency to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablespGetPortHoldingMatch.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for qProductType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqProductTypeNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.qProductTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qProductType to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqProductTypeNull()
            Me(Me.tablespGetPortHoldingMatch.qProductTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when no MatchStatus is stored. An empty string is a stored value and gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchStatusNull() As Boolean
            Return Me.IsNull(Me.tablespGetPortHoldingMatch.MatchStatusColumn)
        End Function
        
        ''' <summary>
        ''' Clears MatchStatus to DBNull. After this, IsMatchStatusNull returns True and the
        ''' MatchStatus getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchStatusNull()
            Me(Me.tablespGetPortHoldingMatch.MatchStatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexManualJournalTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor, used when the owning DataTable builds a row from a DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table cast to LorvoVexManualJournalTrnDataTable, which the GLKey
            ' and JournalID accessors below index into. The cast fails with InvalidCastException
            ' for any other table type.
            Me.tableLorvoVexManualJournalTrn = CType(Me.Table,LorvoVexManualJournalTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' GLKey has no Try block, so a DBNull cell raises InvalidCastException directly instead of
        ''' a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLKey() As String
            Get
                Return CType(Me(Me.tableLorvoVexManualJournalTrn.GLKeyColumn),String)
            End Get
            Set
                ' Assigning GLKey goes through the indexer, so the row's change tracking and any
                ' table constraints on the column apply.
                Me(Me.tableLorvoVexManualJournalTrn.GLKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike GLKey, JournalID translates a DBNull read into a StrongTypingException that names
        ''' the column and table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JournalID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexManualJournalTrn.JournalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception for
                    ' diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JournalID' in table 'LorvoVexManualJournalTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes JournalID through the indexer; the column's type and constraints are
                ' applied by the DataRow.
                Me(Me.tableLorvoVexManualJournalTrn.JournalIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
