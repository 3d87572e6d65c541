' Continues the typed DataSet DsProGenBo with two strongly typed row classes whose members read
' and write single columns of the underlying DataRow. Every member resolves its column through a
' typed table reference held by the row, and then calls the base DataRow indexer or IsNull. In
' pLorvoVexSettTranRow the members come in pairs: IsXNull reports whether a column holds DBNull,
' and SetXNull stores DBNull in it, so callers test a column before casting its value and use the
' setter to clear it. In pLorvoVexPositionMstHstSelectMstNProdDetailRow the constructor captures
' the typed table by casting Me.Table. Its read/write properties then cast the stored object
' straight to Integer, Date, String, Decimal or Double, so a DBNull in any of those columns makes
' the getter throw rather than return a default.
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Writes Convert.DBNull, which is the DBNull.Value singleton, into CustCurrency. On an
            ''' Unchanged row this also marks the row Modified, so the cleared value shows up in
            ''' GetChanges and in a data adapter's Update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCustCurrencyNull()
                ' The DataRow indexer raises the ColumnChanging and ColumnChanged events. If the
                ' column's AllowDBNull is False, the DataRow rejects this DBNull with
                ' NoNullAllowedException, and a ReadOnly column rejects the write with
                ' ReadOnlyException.
                Me(Me.tablepLorvoVexSettTran.CustCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull counts as null here, so a stored zero or False makes this return False.
            ''' The test reads the row's default version, which is the proposed value during an edit
            ''' and the current value otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettFlagNull() As Boolean
                ' Passing the DataColumn object instead of a column name avoids a lookup by name
                ' and cannot fail on a misspelled name.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.SettFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clears and tests the same column object, so after this call IsSettFlagNull returns
            ''' True until another value is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettFlagNull()
                ' The stored object is DBNull.Value itself, so any later comparison against
                ' DBNull.Value or a Convert.IsDBNull check on this column succeeds.
                Me(Me.tablepLorvoVexSettTran.SettFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check this before any read that casts the qMasterID value, because CType from DBNull
            ''' to String throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' If a DataRelation uses qMasterID as its child key, nulling it unlinks the row from
            ''' its parent, and GetParentRow then returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                Me(Me.tablepLorvoVexSettTran.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True for a row just created by NewRow when the column has no DefaultValue,
            ''' because such columns start out as DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqEvtDeclareIDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.qEvtDeclareIDColumn)
            End Function
            
            ''' <summary>
            ''' Writing DBNull to a column that already holds DBNull still goes through the indexer,
            ''' so the change events fire and an Unchanged row still becomes Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqEvtDeclareIDNull()
                Me(Me.tablepLorvoVexSettTran.qEvtDeclareIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A Date value has no null of its own, so DBNull is the only way this column marks an
            ''' absent PurchaseDate. Testing here is the reliable check; comparing a read value with
            ''' Date.MinValue is not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseDateNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.PurchaseDateColumn)
            End Function
            
            ''' <summary>
            ''' Use this to clear PurchaseDate rather than assigning Nothing to a Date. Nothing
            ''' converts to Date.MinValue, which is stored as a real date, and IsPurchaseDateNull
            ''' would then return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseDateNull()
                Me(Me.tablepLorvoVexSettTran.PurchaseDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' CapProcDate has its own null state, separate from ProcessDate and PurchaseDate, so
            ''' any one of these dates can be null while the others hold values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCapProcDateNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.CapProcDateColumn)
            End Function
            
            ''' <summary>
            ''' Only the current value becomes DBNull. If the row was Unchanged before, the earlier
            ''' date stays readable through DataRowVersion.Original until AcceptChanges runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCapProcDateNull()
                Me(Me.tablepLorvoVexSettTran.CapProcDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' During an edit started with BeginEdit this sees the proposed value, so a date
            ''' cleared but not yet committed already reports True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProcessDateNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ProcessDateColumn)
            End Function
            
            ''' <summary>
            ''' RejectChanges on the row, its table or the dataset undoes this clear and restores
            ''' the value held in the Original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProcessDateNull()
                Me(Me.tablepLorvoVexSettTran.ProcessDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A null CrossTrade is a state of its own, distinct from every stored value, so code
            ''' must not read it as a false or zero flag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCrossTradeNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.CrossTradeColumn)
            End Function
            
            ''' <summary>
            ''' Nulls only CrossTrade; ContraTrade is cleared by its own call, and neither setter
            ''' touches the other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCrossTradeNull()
                Me(Me.tablepLorvoVexSettTran.CrossTradeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The same DBNull test as for CrossTrade, applied to the separate ContraTrade column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsContraTradeNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ContraTradeColumn)
            End Function
            
            ''' <summary>
            ''' Clears ContraTrade only; the value in CrossTrade is left as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetContraTradeNull()
                Me(Me.tablepLorvoVexSettTran.ContraTradeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The result depends only on whether the stored object is DBNull, whatever DataType
            ''' the LCD column has.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLCDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.LCDColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsLCDNull returns True for the current version of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLCDNull()
                Me(Me.tablepLorvoVexSettTran.LCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' NCD is tested separately from LCD; the two columns do not share a null state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNCDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.NCDColumn)
            End Function
            
            ''' <summary>
            ''' Clears NCD alone, so LCD keeps whatever value it held.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNCDNull()
                Me(Me.tablepLorvoVexSettTran.NCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The second row class below also has a ParcelID column, but its ParcelID getter casts
            ''' without any test. A DBNull in that column makes that getter throw, while this test
            ''' handles DBNull for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ParcelIDColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ParcelID. Any code that later casts this column to String must
            ''' check IsParcelIDNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                Me(Me.tablepLorvoVexSettTran.ParcelIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The flag counts as null only when it holds DBNull, so a stored zero or False returns
            ''' False here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCshRollOverFlagNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.CshRollOverFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the flag makes IsCshRollOverFlagNull return True, which is a different
            ''' state from the flag holding a false or zero value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCshRollOverFlagNull()
                Me(Me.tablepLorvoVexSettTran.CshRollOverFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A null ShortSellStatus is distinct from every stored status value, so check it
            ''' before reading the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsShortSellStatusNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ShortSellStatusColumn)
            End Function
            
            ''' <summary>
            ''' Resets ShortSellStatus to DBNull and leaves the row's other columns unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetShortSellStatusNull()
                Me(Me.tablepLorvoVexSettTran.ShortSellStatusColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DealerKeyInDate and DealerKeyInBy are separate columns, so one can be null while the
            ''' other holds a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDealerKeyInDateNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.DealerKeyInDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears only the date. DealerKeyInBy keeps its value unless SetDealerKeyInByNull is
            ''' also called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDealerKeyInDateNull()
                Me(Me.tablepLorvoVexSettTran.DealerKeyInDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The last of the null tests for this row. Like the others, it reads the default
            ''' version through DataRow.IsNull with the column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDealerKeyInByNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.DealerKeyInByColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in DealerKeyInBy. Like every SetXNull here, it marks an Unchanged row
            ''' Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDealerKeyInByNull()
                Me(Me.tablepLorvoVexSettTran.DealerKeyInByColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend limits construction to this assembly, where rows are built from a
            ''' DataRowBuilder when the table creates or loads them. The cast in the body caches the
            ''' typed table, so each property reaches its column without a lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New must run first, because it attaches the row to its table; Me.Table is
                ' only usable after that.
                MyBase.New(rb)
                ' If the row's table is not a pLorvoVexPositionMstHstSelectMstNProdDetailDataTable,
                ' this cast throws InvalidCastException.
                Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter casts with CType, so a DBNull in qMasterFlag throws InvalidCastException
            ''' instead of returning 0. Read it only when the column is known to hold a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' A stored Int32 such as 7 comes back as 7. The cast unboxes the object that
                    ' the DataRow indexer returns for the default version.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' The Integer is boxed and passed to the DataRow indexer, which checks it
                    ' against the column's DataType and raises the change events before storing
                    ' it.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the full DateTime, including any time of day, so comparing it with a
            ''' date-only value needs its .Date part.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' Throws InvalidCastException when HistoryDate holds DBNull, because CType to
                    ' Date has no null result.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull in qMasterID throws on read rather than returning Nothing or an empty
            ''' String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same String cast as qMasterID; any non-String stored object goes through Visual
            ''' Basic's CType conversion rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike pLorvoVexSettTranRow, this row has no null test next to PurchaseDate here, so
            ''' a DBNull in the column makes this getter throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueDate is read and written as-is; nothing here checks it against
            ''' PurchaseDate or MaturityDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Casts to Date, so a missing MaturityDate stored as DBNull throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stores and returns qFundCode as a String, with no trimming or case change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like qFundCode, this is a plain String column with a direct cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is read with a direct cast. Rows loaded with a DBNull ParcelID throw here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 digits exactly, so a face value such as 100.01 round-trips
            ''' without the binary rounding that affects the Double columns further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are independent columns. Neither accessor converts or updates the
            ''' other, so a caller that changes one must set the other itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Paired with CostSC above; this setter writes only CostFC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevCostFC is its own Decimal column and is not derived from CostFC by this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is returned exactly as stored. This property does not check it against any
            ''' set of allowed values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are separate Decimal columns, and writing one leaves the
            ''' other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Despite the Int in its name, this property is a Decimal, so fractional values are
            ''' stored and returned unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC is stored separately from MarketValueFC; no rate is applied when
            ''' either one is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Writing MarketValueFC does not recompute MarketValueSC or any gain column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC is an independent Decimal with the same cast-on-read behaviour as
            ''' the other amount columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Throws InvalidCastException if LastMarketValue holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRate is a Double, unlike the Decimal amounts, so a rate such as 0.1 is held as
            ''' the nearest binary fraction. In Double arithmetic, 3 times 0.1 gives
            ''' 0.30000000000000004.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' Multiplying a Decimal amount by this Double widens the result to Double, so
                    ' convert back with CDec if a Decimal is needed.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock is a stored Decimal; this property does not compute it from
            ''' cost and market value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsStock is typed String, not numeric, so any arithmetic on it needs an explicit
            ''' parse.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A String column like DRGainsStock; a DBNull here throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg is stored as its own Decimal and is not derived from ExchgRate
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A String column; the value is returned as stored, with no trimming.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Mirrors DRGainsExchg; the two columns are read and written independently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is a plain Decimal accessor; nothing here ties it to the unrealised gain
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckValReturn is a Double, so exact equality tests against it can fail because of
            ''' binary rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Ratio is stored as a Double, and no range is enforced, so zero or negative values
            ''' pass through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is a Double, like ExchgRate, while the amounts derived from prices are
            ''' Decimal columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM is a Double column with the same cast-on-read and DBNull behaviour as
            ''' the other Double properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValueYTM is independent of PurchaseYTM; setting one does not update the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccruedInterest is the last Decimal accessor in this row. It throws
            ''' InvalidCastException on DBNull and otherwise returns the stored amount exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
