' Gives typed access to rows of three DataSet tables: each property reads or writes one cell by
' indexing the row with a DataColumn held by the row's owning typed table, and converts the boxed
' cell to Short, Integer, Date, Decimal, Double or String. Reads pair the DataRow indexer with a
' VB CType conversion, and writes go straight into the indexer, so DataRow's type checks, change
' events and row-state tracking govern every assignment. Two row classes store their typed-table
' reference in a constructor, and their properties reach columns through it. Only MstTrnID has a
' DBNull-aware read path, paired with IsMstTrnIDNull and SetMstTrnIDNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' The two attributes tell the debugger to step over this member as non-user code and
            ''' record the designer tool that emitted it. Neither changes run-time behaviour, and
            ''' every member below carries the same pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    ' Me(column) returns the cell as Object, and CType unboxes it to Short. There
                    ' is no null check here, so a DBNull cell makes the read throw
                    ' InvalidCastException rather than yield 0. If the column can be empty,
                    ' callers must test the cell with the row's IsNull first.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ReversalFlagColumn),Short)
                End Get
                Set
                    ' Writing through the DataRow indexer lets the row check the value against the
                    ' column's DataType and raise the table's ColumnChanging and ColumnChanged
                    ' events. Once any edit ends, an attached Unchanged row moves to Modified, and
                    ' a read-only column rejects the write with ReadOnlyException.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ReversalFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    ' CType to String uses the VB string conversion, so a cell holding a number
                    ' would come back as its text. A DBNull cell still throws
                    ' InvalidCastException, and unlike MstTrnID this getter does not translate
                    ' that into StrongTypingException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' Each property finds its column through the row's typed-table reference,
                    ' holding the DataColumn object itself rather than a name string. Renaming a
                    ' column's ColumnName therefore does not break these accessors.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEvtDeclareIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' CType to Date returns a stored DateTime unchanged, time of day and Kind
                    ' included. Date is a value type, so the getter can never return Nothing, and
                    ' a DBNull cell throws instead.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PurchaseDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CapProcDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    ' Each Date column is read and written independently. Nothing in this class
                    ' keeps ProcessDate, CapProcDate and PurchaseDate in any order relative to one
                    ' another.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ProcessDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ProcessDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    ' Short holds -32768 to 32767. The setter's parameter is already Short, so no
                    ' out-of-range number can reach the column through this property. CType on the
                    ' read would throw OverflowException if the cell held a wider number outside
                    ' that range.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CrossTradeColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CrossTradeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ContraTradeColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ContraTradeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' The row inherits IsNull(DataColumn), so a caller can guard this read with
                    ' IsNull on the table's LCDColumn, because the Date getter itself does not
                    ' check for DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.LCDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.NCDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    ' SellParcelID and ParcelID are separate string columns. Setting one never
                    ' touches the other, and this class does not check whether they match or
                    ' differ.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SellParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SellParcelIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    ' Integer properties unbox an Int32 cell. CType would also widen a boxed Short
                    ' or narrow a boxed Long, throwing OverflowException when the number falls
                    ' outside Integer range.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ShortSellStatusColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ShortSellStatusColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qInvTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.BCCColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.BCCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelAveFlag() As String
                Get
                    ' Flag columns such as ParcelAveFlag and ZeroRatePriceOK are plain strings
                    ' here. The setter stores any text it is given and checks it against no set of
                    ' allowed values.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelAveFlagColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelAveFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ZeroRatePriceOK() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ZeroRatePriceOKColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ZeroRatePriceOKColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValMethodColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInDate() As Date
                Get
                    ' No audit value is stamped automatically: DealerKeyInDate, DealerKeyInBy,
                    ' KeyInDate and KeyInBy store exactly what the caller assigns, so the caller
                    ' must fill them.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MstTrnID() As String
                Get
                    ' The Try block is here because CType raises InvalidCastException for a DBNull
                    ' cell. Catching it lets this getter report the null column by name instead of
                    ' a bare cast failure.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn),String)
                    Catch e As System.InvalidCastException
                        ' StrongTypingException keeps the original cast error as InnerException,
                        ' and the message names DBNull for any InvalidCastException caught. For
                        ' example, after SetMstTrnIDNull a read fails with "The value for column
                        ' 'MstTrnID' in table ... is DBNull."
                        Throw New System.Data.StrongTypingException("The value for column 'MstTrnID' in table 'pvLorvoVexPositionTrnSelectbyFundStockTradeDTP"& _ 
                                "rodTypeTrnModeParcelID' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write is not wrapped like the read. SetMstTrnIDNull is the member that
                    ' stores DBNull explicitly; this setter is for string values.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Coupon() As Double
                Get
                    ' Double is binary floating point, so a coupon such as 0.1 is held as the
                    ' nearest representable value. The Decimal amount columns of the trial-balance
                    ' row do not carry that rounding.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CouponColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CouponColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMstTrnIDNull() As Boolean
                ' DataRow.IsNull returns True exactly when the cell holds DBNull, so calling this
                ' before reading MstTrnID avoids the exception path. For example, after
                ' SetMstTrnIDNull this gives True, and after assigning a string such as "T1" it
                ' gives False.
                Return Me.IsNull(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMstTrnIDNull()
                ' Convert.DBNull is the DBNull.Value singleton. Storing it goes through the same
                ' indexer as the setter, so change events fire and row state updates just as for a
                ' real value.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class LorvoVexDailyTrialBalanceMstRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once by the constructor. Every property
            ''' fetches its DataColumn from it, which avoids a lookup by name and a cast on each
            ''' access.
            ''' </summary>
            Private tableLorvoVexDailyTrialBalanceMst As LorvoVexDailyTrialBalanceMstDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' Only a DataTable can supply a DataRowBuilder, so rows of this class come from
                ' the table's own row-creation path. MyBase.New must run first because it binds
                ' Me.Table, which the next line reads. The row stays Detached until it is added to
                ' the table's Rows.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the issuing table is not a
                ' LorvoVexDailyTrialBalanceMstDataTable, so a row of this class cannot be built
                ' for a plain DataTable.
                Me.tableLorvoVexDailyTrialBalanceMst = CType(Me.Table,LorvoVexDailyTrialBalanceMstDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' This read uses the cached table field rather than Me.Table, so no cast
                    ' happens per call. TBDate comes back exactly as stored, time of day included.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    ' GLCode and ShortGL are independent columns. Assigning one neither derives
                    ' nor updates the other.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    ' Decimal keeps base-10 amounts exact: 0.10D + 0.20D is exactly 0.30D. The
                    ' Double columns of the other row classes carry binary fractions instead.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    ' No rule here ties CreditAmt to DebitAmt; each setter stores its own value.
                    ' Either getter throws on a DBNull cell rather than treating it as 0.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    ' This BCC reads the trial-balance table's own BCCColumn. It shares only a
                    ' name with the position-transaction row's BCC, so the two properties address
                    ' unrelated cells.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' As in the position-transaction row, KeyInBy and KeyInDate here keep whatever
                    ' the caller assigns, and nothing in this class fills them.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            Inherits System.Data.DataRow
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' MyBase.New binds the row to the table that issued the builder. That is why the
                ' typed reference can only be taken on the next line.
                MyBase.New(rb)
                ' This stores the typed-table reference that each property below reads. The cast
                ' fails with InvalidCastException unless the builder's table is a
                ' pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable.
                Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal = CType(Me.Table,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' This qMasterID reads this table's column, not the position-transaction row's
                    ' column of the same name. The two rows' values only agree if a caller copies
                    ' one into the other.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Decimal keeps face values exact. Like the other unguarded getters, this one
                    ' throws InvalidCastException when the cell is DBNull.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' Yield and exchange rate are Double while UnitFaceValue is Decimal. VB widens
                    ' Decimal to Double when the two meet in arithmetic, so a product such as
                    ' UnitFaceValue * ExchgRate is a Double and inherits binary rounding.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.ExchgRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' An account number held as String keeps leading zeros and separators across a
                    ' round trip through this property, which a numeric column would drop.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qBankAccNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' MaturityDate follows the same path as the other columns: an unguarded CType
                    ' to Date on read and a typed indexer write. A DBNull maturity date must
                    ' therefore be tested with IsNull before reading.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.MaturityDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
