' Gives typed row classes for tables of the DsProGenFo data set; each property and helper reads or
' writes one cell through the DataRow indexer, keyed by a column object taken from the owning
' table. Each row's Friend constructor receives the DataRowBuilder that DataTable supplies while
' building a row. It caches the owning table cast to its typed class, and all later accessors
' depend on that field. Plain getters let a failed CType conversion escape, while guarded getters
' rethrow it as StrongTypingException. Columns with guarded getters also get an IsXNull test and a
' SetXNull writer, so callers can check for DBNull before a typed read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics


Namespace RS_Common
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' Checks the Default version of the cell. That is the proposed value while an edit
            ''' begun with BeginEdit is open, and the current value otherwise. On a deleted row the
            ''' lookup throws DeletedRowInaccessibleException instead of returning False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEmail_StatusNull() As Boolean
                Return Me.IsNull(Me.tableFoDORDAVIOInstructionTrn.Email_StatusColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same object as DBNull.Value, so IsEmail_StatusNull returns
            ''' True right after this call. The write goes through the row indexer, so the table
            ''' raises its ColumnChanging and ColumnChanged events, and a column that disallows
            ''' nulls rejects it with NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEmail_StatusNull()
                Me(Me.tableFoDORDAVIOInstructionTrn.Email_StatusColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True while Cancelled_TimeStamp holds DBNull and False once any Date is
            ''' stored. Callers can test the cell before converting it, since CType of DBNull to
            ''' Date throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCancelled_TimeStampNull() As Boolean
                Return Me.IsNull(Me.tableFoDORDAVIOInstructionTrn.Cancelled_TimeStampColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull on a row in the Unchanged state moves it to Modified. The earlier
            ''' timestamp stays as the Original version until AcceptChanges, so RejectChanges brings
            ''' it back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCancelled_TimeStampNull()
                Me(Me.tableFoDORDAVIOInstructionTrn.Cancelled_TimeStampColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a row whose Cancelled_User cell was filled from a database NULL returns
            ''' True; after a string is written to that column through the row indexer, it returns
            ''' False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCancelled_UserNull() As Boolean
                Return Me.IsNull(Me.tableFoDORDAVIOInstructionTrn.Cancelled_UserColumn)
            End Function
            
            ''' <summary>
            ''' Clears Cancelled_User by writing DBNull rather than an empty string, so
            ''' IsCancelled_UserNull reports True afterwards; an empty string would be stored as a
            ''' value and report False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCancelled_UserNull()
                Me(Me.tableFoDORDAVIOInstructionTrn.Cancelled_UserColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only the cell's null state is examined; no Date is read or converted here, so this
            ''' call does not throw for a DBNull cell the way a typed read would.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExecuted_TimeStampNull() As Boolean
                Return Me.IsNull(Me.tableFoDORDAVIOInstructionTrn.Executed_TimeStampColumn)
            End Function
            
            ''' <summary>
            ''' Touches only Executed_TimeStamp; Executed_User keeps whatever it holds, so clearing
            ''' both cells needs this call and SetExecuted_UserNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExecuted_TimeStampNull()
                Me(Me.tableFoDORDAVIOInstructionTrn.Executed_TimeStampColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reads Executed_User in the row's Default version, so within an open edit it already
            ''' reflects a SetExecuted_UserNull made before EndEdit commits it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExecuted_UserNull() As Boolean
                Return Me.IsNull(Me.tableFoDORDAVIOInstructionTrn.Executed_UserColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExecuted_UserNull()
                Me(Me.tableFoDORDAVIOInstructionTrn.Executed_UserColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FoCTMMapStockPdfRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table already cast to FoCTMMapStockPdfDataTable. Every property of
            ''' this row reads its column objects from here, so it must be set before any accessor
            ''' runs.
            ''' </summary>
            Private tableFoCTMMapStockPdf As FoCTMMapStockPdfDataTable
            
            ''' <summary>
            ''' DataTable creates rows by passing its own DataRowBuilder, and this constructor is
            ''' Friend, so code outside the assembly obtains these rows from the typed table instead
            ''' of calling New.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is only filled in by the base constructor, so MyBase.New must run
                ' before this line; reading Me.Table earlier would leave nothing to cast.
                Me.tableFoCTMMapStockPdf = CType(Me.Table,FoCTMMapStockPdfDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qExtCode() As String
                Get
                    ' No Try block guards this read: a DBNull in qExtCode makes CType raise
                    ' InvalidCastException straight to the caller, and this row offers no null
                    ' test for the column.
                    Return CType(Me(Me.tableFoCTMMapStockPdf.qExtCodeColumn),String)
                End Get
                Set
                    ' The assigned String is stored as is. A row not yet added to its table simply
                    ' keeps the value, while an attached row in the Unchanged state becomes
                    ' Modified.
                    Me(Me.tableFoCTMMapStockPdf.qExtCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qLocalCode() As String
                Get
                    Return CType(Me(Me.tableFoCTMMapStockPdf.qLocalCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCTMMapStockPdf.qLocalCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SourceType() As String
                Get
                    Return CType(Me(Me.tableFoCTMMapStockPdf.SourceTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCTMMapStockPdf.SourceTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Example: a cell holding a DateTime returns that value unchanged, while a
                    ' cell left at DBNull makes this line throw InvalidCastException instead of
                    ' returning a default date.
                    Return CType(Me(Me.tableFoCTMMapStockPdf.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoCTMMapStockPdf.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are independent cells; neither setter fills the other, so a
            ''' caller that records both must assign both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableFoCTMMapStockPdf.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFoCTMMapStockPdf.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class LorvoVexPositionMstHst_OverviewRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached owning table, read by every getter, setter, IsXNull and SetXNull member
            ''' below; the constructor is the only place in this class that assigns it.
            ''' </summary>
            Private tableLorvoVexPositionMstHst_Overview As LorvoVexPositionMstHst_OverviewDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast binds the row to LorvoVexPositionMstHst_OverviewDataTable. All guarded and
                ' unguarded getters on this row read through the field it sets.
                Me.tableLorvoVexPositionMstHst_Overview = CType(Me.Table,LorvoVexPositionMstHst_OverviewDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Unguarded, like qFundCode and qProductType: a DBNull here raises
                    ' InvalidCastException rather than StrongTypingException, because this row has
                    ' no null test for these columns.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue, UnrealisedGainsStock and MarketValueFC each convert with CType and
            ''' expose no IsXNull member, so a DBNull in any of them reaches the caller as
            ''' InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Try wraps the read because StockName may be DBNull. Reading it then yields
            ''' StrongTypingException naming the column and table, with the original
            ''' InvalidCastException kept as the inner exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn),String)
                    Catch e As InvalidCastException
                        ' Passing e as the inner exception keeps the conversion failure and its
                        ' stack trace available to whoever catches StrongTypingException.
                        Throw New StrongTypingException("The value for column 'StockName' in table 'LorvoVexPositionMstHst_Overview' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: if UnrealisedGainsStockPerc is DBNull, IsUnrealisedGainsStockPercNull
            ''' returns True and this getter throws. After the setter stores 4.5D, the check returns
            ''' False and the getter returns 4.5.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStockPerc() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn),Decimal)
                    Catch e As InvalidCastException
                        ' Only InvalidCastException is caught; any other exception from the
                        ' indexer, such as the one raised for a deleted row, passes through
                        ' unchanged.
                        Throw New StrongTypingException("The value for column 'UnrealisedGainsStockPerc' in table 'LorvoVexPositionMstHst_Overvie"& _ 
                                "w' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter has no fallback value to return, so callers that may meet an empty
            ''' MarketValuePerc should call IsMarketValuePercNull first rather than rely on catching
            ''' the exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValuePerc() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValuePerc' in table 'LorvoVexPositionMstHst_Overview' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull AvgCost is never read as zero here; the getter throws, so code that totals
            ''' AvgCost across rows has to skip rows where IsAvgCostNull is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AvgCost() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AvgCost' in table 'LorvoVexPositionMstHst_Overview' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning any Decimal, including 0, stores a real value, so IsAvgCostNull
                    ' then returns False; only SetAvgCostNull puts DBNull back.
                    Me(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                ' Pairs with the StockName getter: True here means that getter would throw
                ' StrongTypingException for this row.
                Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                ' After this write, StockName reads throw until a string is stored in the column
                ' again.
                Me(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnrealisedGainsStockPercNull() As Boolean
                ' Tests the same cell that the guarded UnrealisedGainsStockPerc getter converts,
                ' so a False result means the Decimal read will not fail on DBNull.
                Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnrealisedGainsStockPercNull()
                Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValuePercNull() As Boolean
                Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValuePercNull()
                Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAvgCostNull() As Boolean
                Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAvgCostNull()
                Me(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached owning table for this row; both properties and the null helpers reach
            ''' ValueDateColumn and ProductMarketValueColumn through it.
            ''' </summary>
            Private tablepLorvoVexNavTwrrHstProductMarketValueChartData As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast binds the row to pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable.
                ' It fails if the row's table is of another type.
                Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData = CType(Me.Table,pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' ValueDate has no guard or null helpers, unlike ProductMarketValue, so a
                    ' DBNull date reaches the caller as InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProductMarketValue() As Decimal
                Get
                    ' Example: a row with ValueDate set and ProductMarketValue left at DBNull
                    ' reads ValueDate normally but throws StrongTypingException here, and
                    ' IsProductMarketValueNull returns True for that row.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ProductMarketValue' in table 'pLorvoVexNavTwrrHstProductMarketVal"& _ 
                                "ueChartData' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProductMarketValueNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn)
            End Function
            
            ''' <summary>
            ''' Clears only the market value; ValueDate keeps its stored date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProductMarketValueNull()
                Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FoDORDAVIOUploadFieldCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table cached on construction. The four properties below index by column
            ''' object rather than by name, so changing a column's ColumnName does not affect them.
            ''' </summary>
            Private tableFoDORDAVIOUploadFieldCalsavo As FoDORDAVIOUploadFieldCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast binds the row to FoDORDAVIOUploadFieldCalsavoDataTable. It fails if the row's
                ' table is of another type.
                Me.tableFoDORDAVIOUploadFieldCalsavo = CType(Me.Table,FoDORDAVIOUploadFieldCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFieldName() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.qFieldNameColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadFieldCalsavo.qFieldNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Description, like every property of this row, has no IsXNull helper, so this class
            ''' gives no way to test for DBNull before a read that would throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadFieldCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' CType turns the stored object into a Date; a DBNull cell throws
                    ' InvalidCastException here because the getter has no guard.
                    Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FoDORDAVIOUploadSourceIDCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table cached on construction and used by all four properties of this row.
            ''' </summary>
            Private tableFoDORDAVIOUploadSourceIDCalsavo As FoDORDAVIOUploadSourceIDCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast binds the row to FoDORDAVIOUploadSourceIDCalsavoDataTable. It fails if the row's
                ' table is of another type.
                Me.tableFoDORDAVIOUploadSourceIDCalsavo = CType(Me.Table,FoDORDAVIOUploadSourceIDCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qSourceID and SourceName are separate cells; setting one neither looks up nor
            ''' changes the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSourceID() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.qSourceIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.qSourceIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SourceName() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.SourceNameColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.SourceNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FoDORDAVIOUploadMapCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table cached once; all eight properties below read and write through it.
            ''' </summary>
            Private tableFoDORDAVIOUploadMapCalsavo As FoDORDAVIOUploadMapCalsavoDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast binds the row to FoDORDAVIOUploadMapCalsavoDataTable. It fails if the row's
                ' table is of another type.
                Me.tableFoDORDAVIOUploadMapCalsavo = CType(Me.Table,FoDORDAVIOUploadMapCalsavoDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSourceID() As String
                Get
                    ' This row does not check that its qSourceID and qFieldName match rows in
                    ' FoDORDAVIOUploadSourceIDCalsavo and FoDORDAVIOUploadFieldCalsavo. It stores whatever strings
                    ' are assigned.
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.qSourceIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.qSourceIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFieldName() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.qFieldNameColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.qFieldNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExcelColName, MapTable, ExtKey and LocalKey are plain string cells. Each getter
            ''' converts with CType without a guard, and nothing here ties them to each other or to
            ''' qFieldName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExcelColName() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExcelColNameColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExcelColNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MapTable() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.MapTableColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.MapTableColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtKey() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExtKeyColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExtKeyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LocalKey() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.LocalKeyColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.LocalKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy hold only what callers assign; this row does not stamp them
            ''' when other cells change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoIntBloombergAIMTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' Friend constructor taking the DataRowBuilder, so these rows come from their typed
            ''' table. The cast stores the owning table in the field that qBatchID reads through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableFoIntBloombergAIMTrn = CType(Me.Table,FoIntBloombergAIMTrnDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBatchID() As String
                Get
                    ' qBatchID has no guard; a DBNull cell makes CType throw InvalidCastException
                    ' to the caller.
                    Return CType(Me(Me.tableFoIntBloombergAIMTrn.qBatchIDColumn),String)
                End Get
                Set
                    ' Writes through the same indexer as every other setter, so the table's column
                    ' events fire and an Unchanged row becomes Modified.
                    Me(Me.tableFoIntBloombergAIMTrn.qBatchIDColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
