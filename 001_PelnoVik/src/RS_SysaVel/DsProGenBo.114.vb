' Gives typed access to rows of two tables in the DsProGenBo data set,
' SELDALIX_GenerateEODTransaction and SELDALIX_GenerateEODHoldingPosition. Each property reads or
' writes one cell by indexing the DataRow with a DataColumn object taken from the owning typed
' table, then casts the stored Object to the property's type. Every accessor goes through the
' cached table reference, so that reference must be set before any property is used; the
' holding-position constructor sets it first. Some getters catch the InvalidCastException from the
' cast and rethrow it as StrongTypingException. The IsXNull and SetXNull pairs let callers test
' for DBNull, or store it, without going through the typed cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The getter has no Try/Catch. Any InvalidCastException from CType, for example on a
            ''' DBNull cell, reaches the caller unwrapped, unlike branch further down, which wraps
            ''' it. DebuggerNonUserCode makes the debugger step over this accessor when Just My Code
            ''' is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelAveFlag() As String
                Get
                    ' Indexing by the DataColumn object avoids a lookup by column name. The
                    ' indexer returns the current version of the cell, and reading a row that has
                    ' been deleted throws instead of returning a value.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn),String)
                End Get
                Set
                    ' The DataRow indexer converts value to the column's DataType and raises the
                    ' table's ColumnChanging and ColumnChanged events. An attached row in the
                    ' Unchanged state becomes Modified, so the change is picked up by later
                    ' AcceptChanges or GetChanges calls.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A plain String column with an unwrapped cast, the same pattern as ParcelAveFlag.
            ''' Only the row stores the value; no check of its contents happens here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ZeroRatePriceOK() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn),String)
                End Get
                Set
                    ' Assigning a String that the column cannot hold makes the DataRow reject the
                    ' value, and the row keeps its previous value.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValMethod is returned exactly as stored. No mapping or validation of its text
            ''' happens in this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed as Short (Int16), so only -32768 to 32767 fit. A caller converting an Integer
            ''' such as 40000 to Short overflows before this setter is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecalcTran() As Short
                Get
                    ' CType to Short unboxes an Int16 cell directly. A DBNull cell makes the cast
                    ' throw, with no StrongTypingException wrapper.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double column, unlike the Decimal amounts beside it. A value such as 0.1 is held
            ''' as the nearest binary fraction, so a Decimal computed from it inherits that
            ''' approximation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 digits exactly, so 0.10D + 0.20D equals 0.30D, which the
            ''' Double columns in this row cannot promise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored independently of UPFrCharRate and UPFrCharAmt. Nothing in this row
            ''' recalculates one of them when another changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Another Double column read with an unwrapped cast. A DBNull cell cannot become 0
            ''' through CType and throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommRateColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column. If a caller derives it from BaseCommRate, it must convert the
            ''' Double explicitly, since this accessor only stores and returns the value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Set and read exactly like the other Decimal amounts. The value is not checked
            ''' against any other column in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull in this column makes the getter throw. Callers cannot read an absent
            ''' ServiceFee as zero through this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HWM is a plain stored Double. Its value is returned as written, and no history or
            ''' maximum is kept by this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HWM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.HWMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.HWMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The q prefix is part of the column name. The getter indexes the column object, so
            ''' renaming the property would not change which cell it reads.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalComm has its own column. This class does not sum BaseCommAmt and CpgCommAmt
            ''' into it, so keeping the three consistent is the caller's job.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalComm() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VB Date is System.DateTime. The cast returns the stored value with its time of day
            ''' and Kind unchanged; nothing truncates it to a calendar date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the stored String as is. Reading a DBNull cell throws, because this getter
            ''' has no wrapper.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A separate column from DealerKeyInDate. Setting one does not touch the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Paired with KeyInDate only by convention of use. The row enforces no link between
            ''' the two cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter wraps the cast. The InvalidCastException becomes a StrongTypingException
            ''' naming the column and table, so callers expecting DBNull should call IsbranchNull
            ''' first instead of catching.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast failure is passed as InnerException, so its details
                        ' stay reachable after the rethrow.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODTransaction' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads like branch. Check IsFundCurrencyNull before reading to avoid the
            ''' StrongTypingException on a DBNull cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message literal is split across two source lines with & _. It
                        ' concatenates into one sentence ending in DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODTransaction' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same wrapped pattern as FundCurrency. It pairs with IsStockCurrencyNull and
            ''' SetStockCurrencyNull further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODTransaction' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The wrapper matters for a Double. CType cannot turn DBNull into 0, so a missing
            ''' DenomPrice surfaces as a StrongTypingException rather than a silent zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DenomPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODTransaction' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Double here cannot clear the cell. SetDenomPriceNull is the way
                    ' to store DBNull through this class.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull checks the cell against DBNull without the typed cast, so it is the
            ''' test to use before reading a column whose getter can throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRemarksNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn)
            End Function
            
            ''' <summary>
            ''' Stores Convert.DBNull, the same object as DBNull.Value, through the indexer. The
            ''' change events fire and the row state updates just as for an ordinary assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRemarksNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets callers test StockName for DBNull without reading it through a typed cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check this before reading branch; its getter throws StrongTypingException when this
            ''' returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.branchColumn)
            End Function
            
            ''' <summary>
            ''' Clears branch by storing DBNull. A later read of the branch property then throws
            ''' until a String is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the FundCurrency getter; True means reading that property would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for StockCurrency in this row; the holding-position row has its own
            ''' StockCurrency column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for DenomPrice. A True result means the getter cannot produce a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDenomPriceNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn)
            End Function
            
            ''' <summary>
            ''' After this call IsDenomPriceNull returns True, and the DenomPrice getter throws
            ''' until a Double is stored again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDenomPriceNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend, so outside code cannot construct a row directly. The DataRowBuilder is
            ''' supplied when the owning DataTable builds rows, so rows come from that table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New must come first. It ties the row to its table, and Me.Table has no
                ' meaning before it runs.
                MyBase.New(rb)
                ' Caches the typed table so every property below can reach its column objects. If
                ' the row belonged to a table of another type, this CType would throw
                ' InvalidCastException.
                Me.tableSELDALIX_GenerateEODHoldingPosition = CType(Me.Table,SELDALIX_GenerateEODHoldingPositionDataTable)
            End Sub
            
            ''' <summary>
            ''' Like every accessor in this row, it depends on the table field set in the
            ''' constructor and reads the cell through the DataColumn object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unwrapped String getter. A DBNull qFundCode raises a plain InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned as stored. This row does not check qStockCode against any other table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written like qFundCode; the row applies no rule to its contents.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A wrapped getter, so a missing StockName gives a StrongTypingException that names
            ''' this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Date cell unboxed to DateTime. This row does not compare it with HistoryDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal column, so face values keep exact base-10 digits such as 100.00.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double column. Multiplying it by a Decimal such as UnitFaceValue needs an explicit
            ''' conversion, and any rounding comes from that conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The same column name as in the transaction row, but a different table and DataColumn
            ''' object, so the two cells are independent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODHoldingPosition' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A wrapped getter, like StockCurrency. A DBNull cell raises StrongTypingException
            ''' instead of returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODHoldingPosition' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal getter with a wrapper, so a DBNull market value throws rather than reading
            ''' as 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'SELDALIX_GenerateEODHoldingPosition' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unwrapped, unlike MarketValueFC. A DBNull cost raises a bare InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read from its own column. This row does not compute it from MarketValueFC and
            ''' CostFC, so whoever fills the row keeps them consistent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnL' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as Decimal and returned as is. The row applies no scaling, so 12.5 comes back
            ''' as 12.5, not 0.125.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnLPerc() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnLPerc' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A stored Double only. No conversion between the FC and SC columns happens in this
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Wrapped like MarketValueFC. Its value is written separately and is not derived from
            ''' MarketValueFC and ExchgRate here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'SELDALIX_GenerateEODHoldingPosition' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unwrapped Decimal. A DBNull CostSC throws the cast's InvalidCastException
            ''' directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A wrapped getter. A DBNull WAV raises StrongTypingException naming WAV and this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WAV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WAV' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here fires the same column events and row-state change as every
                    ' other setter in this class.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
