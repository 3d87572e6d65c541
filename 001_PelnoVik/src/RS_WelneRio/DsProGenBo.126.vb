Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this member. An exception raised
            ''' inside it therefore shows up at the caller's line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCustCurrencyNull()
                ' This is an ordinary column write, so it raises the table's ColumnChanging and
                ' ColumnChanged events. Outside a BeginEdit/EndEdit pair it applies at once and
                ' turns an Unchanged row into Modified.
                Me(Me.tablepLorvoVexSettTran.CustCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This reads the row's current version. On a deleted row it throws instead of
            ''' returning False, so check RowState first when walking a table that may hold deleted
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettFlagNull() As Boolean
                ' This returns True only for DBNull. An empty string, a zero or False stored in
                ' the column all count as values.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.SettFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clears the same column that IsSettFlagNull tests, so calling this and then that
            ''' check gives True. No separate flag is kept anywhere.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettFlagNull()
                ' Global.System.Convert.DBNull is the same object as DBNull.Value, so either form
                ' marks the column empty in the same way.
                Me(Me.tablepLorvoVexSettTran.SettFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The Is...Null and Set...Null pairs below follow the same rules as the pair above:
            ''' True only for DBNull, and a clear that throws on a column that disallows nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' The column object comes from this row's own table, so a qMasterID column with
                ' the same name in another table is never consulted.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit the DBNull goes into the proposed version. The
            ''' Is...Null checks here read the default version, so they already see it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' If qMasterID is the child key of a relation, a DBNull key is not checked against
                ' the parent table. Clearing it leaves the row without a parent rather than
                ' failing.
                Me(Me.tablepLorvoVexSettTran.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' qEvtDeclareID is checked on its own. A null here says nothing about qMasterID, and
            ''' the reverse holds too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqEvtDeclareIDNull() As Boolean
                ' Passing the column object skips the lookup by name that IsNull("qEvtDeclareID")
                ' would need, and it cannot fail on a misspelled name.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.qEvtDeclareIDColumn)
            End Function
            
            ''' <summary>
            ''' If AcceptChanges is called after this clear, the null becomes the new original
            ''' value. RejectChanges then no longer brings the old ID back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqEvtDeclareIDNull()
                ' On a row that was Unchanged, RejectChanges before AcceptChanges restores the
                ' value overwritten here, because the original version is kept apart from the
                ' current one.
                Me(Me.tablepLorvoVexSettTran.qEvtDeclareIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Converting DBNull to Date throws InvalidCastException, and Date has no null of its
            ''' own. So test this before any cast of the column to Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseDateNull() As Boolean
                ' The usual read is If Not row.IsPurchaseDateNull() Then take the date. Otherwise
                ' the caller has to handle the missing date, because no default is supplied here.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.PurchaseDateColumn)
            End Function
            
            ''' <summary>
            ''' Once cleared, IsPurchaseDateNull returns True until another write stores a date. A
            ''' Date of any kind, Date.MinValue included, counts as a stored value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseDateNull()
                ' After this, any later Date cast of the purchase date fails until a real date is
                ' stored again. There is no default date to fall back on.
                Me(Me.tablepLorvoVexSettTran.PurchaseDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' CapProcDate and ProcessDate are separate columns. A null in one tells nothing about
            ''' the other, so each needs its own check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCapProcDateNull() As Boolean
                ' Like the purchase date check, this only tells a real value apart from DBNull. A
                ' stored Date.MinValue returns False.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.CapProcDateColumn)
            End Function
            
            ''' <summary>
            ''' A DataTable.Select or DataView filter such as "CapProcDate IS NULL" matches the rows
            ''' cleared here, because the expression engine also treats DBNull as null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCapProcDateNull()
                ' Writing DBNull raises ColumnChanging first. A handler there sees DBNull as
                ' e.ProposedValue and can throw to stop the clear.
                Me(Me.tablepLorvoVexSettTran.CapProcDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' ProcessDate is tested only for DBNull. The method does not compare it with
            ''' CapProcDate or with any other date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProcessDateNull() As Boolean
                ' In an ascending DataView sort on ProcessDate, rows holding DBNull come before
                ' rows that hold dates.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ProcessDateColumn)
            End Function
            
            ''' <summary>
            ''' After this runs on an Unchanged row, GetChanges on the owning DataSet includes that
            ''' row, because its RowState is no longer Unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProcessDateNull()
                ' A single write like this makes HasChanges on the DataSet return True. Any save
                ' that runs only when HasChanges is True will then run.
                Me(Me.tablepLorvoVexSettTran.ProcessDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A flag-style column has three states here: a stored value, or DBNull. Code that
            ''' treats a null as False must do so itself, because IsNull is the only signal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCrossTradeNull() As Boolean
                ' CrossTrade and ContraTrade are read and cleared independently. Nothing here
                ' keeps them consistent with each other.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.CrossTradeColumn)
            End Function
            
            ''' <summary>
            ''' The absent value written here is DBNull, not False or zero. A caller that wants a
            ''' default must write that value instead of calling this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCrossTradeNull()
                ' A second call in a row writes DBNull again and raises the column events again,
                ' although the value stays DBNull.
                Me(Me.tablepLorvoVexSettTran.CrossTradeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' As with CrossTrade, a True result means DBNull only. Code that reads the flag as
            ''' Boolean has to call this first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsContraTradeNull() As Boolean
                ' This reports the null state of the default version, which is the proposed value
                ' during an edit and the current value otherwise.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ContraTradeColumn)
            End Function
            
            ''' <summary>
            ''' A clear made inside BeginEdit can be undone with CancelEdit, which drops the
            ''' proposed value and leaves the earlier value in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetContraTradeNull()
                ' After EndEdit the cleared value becomes current, and an Unchanged row moves to
                ' Modified.
                Me(Me.tablepLorvoVexSettTran.ContraTradeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' LCD and NCD each have their own check-and-clear pair. A value in one never fills or
            ''' clears the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLCDNull() As Boolean
                ' No conversion of the stored value happens before the test, so a column of any
                ' type can be checked without a cast error.
                Return Me.IsNull(Me.tablepLorvoVexSettTran.LCDColumn)
            End Function
            
            ''' <summary>
            ''' DataTable.Compute aggregates such as Sum skip DBNull. A row cleared here drops out
            ''' of a Sum over LCD rather than counting as zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLCDNull()
                ' Calling this inside a For Each over table.Rows does not upset the enumeration,
                ' because only a column value changes and the Rows collection stays the same.
                Me(Me.tablepLorvoVexSettTran.LCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' NCD is read from the default version and tested as stored. No trimming or conversion
            ''' is applied before the test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNCDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.NCDColumn)
            End Function
            
            ''' <summary>
            ''' Once NCD is cleared, an Avg over NCD through Compute averages only the rows that
            ''' still hold a value. For example, 10, DBNull and 20 average to 15, not 10.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNCDNull()
                Me(Me.tablepLorvoVexSettTran.NCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This ParcelID belongs to the settlement row's table. The position history row has
            ''' its own ParcelID column in another table, and the two are checked separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ParcelIDColumn)
            End Function
            
            ''' <summary>
            ''' Clearing ParcelID removes the row from a DataView whose filter is ParcelID = 'x',
            ''' because a null never equals a value in the filter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                Me(Me.tablepLorvoVexSettTran.ParcelIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' CshRollOverFlag gets the same null-only test. To this method, a flag with no value
            ''' and a flag set to False are two different states.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCshRollOverFlagNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.CshRollOverFlagColumn)
            End Function
            
            ''' <summary>
            ''' After this clear, a Boolean read of the column that skips IsCshRollOverFlagNull
            ''' throws InvalidCastException instead of returning False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCshRollOverFlagNull()
                Me(Me.tablepLorvoVexSettTran.CshRollOverFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' ShortSellStatus is tested only for DBNull. The method does not look at which status
            ''' the column holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsShortSellStatusNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.ShortSellStatusColumn)
            End Function
            
            ''' <summary>
            ''' A RowFilter of "ShortSellStatus IS NULL" picks up the rows cleared here. A filter of
            ''' "ShortSellStatus = ''" does not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetShortSellStatusNull()
                Me(Me.tablepLorvoVexSettTran.ShortSellStatusColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DealerKeyInDate and DealerKeyInBy are separate columns. Clearing the date leaves the
            ''' DealerKeyInBy value in place, and the reverse holds too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDealerKeyInDateNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.DealerKeyInDateColumn)
            End Function
            
            ''' <summary>
            ''' To clear both dealer columns as one change, wrap the two Set...Null calls in
            ''' BeginEdit and EndEdit. RowChanged then fires once, at EndEdit, instead of once per
            ''' write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDealerKeyInDateNull()
                Me(Me.tablepLorvoVexSettTran.DealerKeyInDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each pair in this row works only on its own column. The pairs share no state with
            ''' one another beyond the row and its table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDealerKeyInByNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexSettTran.DealerKeyInByColumn)
            End Function
            
            ''' <summary>
            ''' Clearing DealerKeyInBy on an Added row keeps it Added. Only an Unchanged row turns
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
            ''' DataRowBuilder cannot be created outside System.Data. Rows of this type therefore
            ''' come only from the owning table, through NewRow or through loading data, never from
            ''' direct construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' This hands the builder to DataRow, which links the row to its table and reserves
                ' its record slot. A row built this way stays Detached until the table adds it.
                MyBase.New(rb)
                ' This has to follow MyBase.New, because Me.Table is attached by the base
                ' constructor. The cast throws InvalidCastException if the builder belongs to a
                ' table of another type.
                Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
            End Sub
            
            ''' <summary>
            ''' None of the getters in this class guards against DBNull. A null in any column makes
            ''' the getter throw InvalidCastException. That includes the String properties:
            ''' converting DBNull to String throws rather than yielding Nothing or "".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' With Option Strict Off, CType converts a stored numeric value of another
                    ' type to Integer. A fractional value such as 2.5 is rounded to even, giving
                    ' 2, rather than truncated.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' The boxed value is converted to the column's data type on assignment. A
                    ' value that cannot be converted is rejected with an exception, and the row
                    ' keeps its old value.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HistoryDate is read with a plain CType. Unlike a nullable Date it has no Nothing
            ''' result, so a missing date can only surface as an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' The stored DateTime is returned as is, time of day included. Comparing it
                    ' with a date-only value needs .Date on both sides.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.HistoryDateColumn),Date)
                End Get
                Set
                    ' A Date value never counts as null, so this setter can store any date but
                    ' cannot clear the column. Clearing needs DBNull written through the row
                    ' indexer, as the settlement row's Set...Null methods do.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID here is a String column of the position history table. The settlement
            ''' row's null test applies to a different column in a different table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' Reading a DBNull here throws, so a string column that may be empty-at-source
                    ' must be checked with IsNull(column) first.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterIDColumn),String)
                End Get
                Set
                    ' Assigning Nothing does not clear the column. DataRow rejects a null
                    ' reference and asks for DBNull instead, so clearing goes through
                    ' Global.System.Convert.DBNull.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' Under VB string rules, Nothing = "" is True, but this getter never yields
                    ' Nothing because DBNull throws before any comparison.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qProductTypeColumn),String)
                End Get
                Set
                    ' If the column has a MaxLength, a longer string throws ArgumentException here
                    ' and the old value stays.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This PurchaseDate reads the position history table. The settlement table's purchase
            ''' date has its own separate null check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Subtracting dates gives a TimeSpan. A purchase ten days before HistoryDate
                    ' yields (HistoryDate - PurchaseDate).Days = 10, or 9 if the purchase holds a
                    ' later time of day.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueDate is independent of HistoryDate. Nothing here requires the valuation
            ''' date to match or come before the history date.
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
            ''' A stored Date.MinValue is a real value to this getter and comes back unchanged. It
            ''' is not treated as missing.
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
            ''' qFundCode and qStockCode are read separately. Neither getter looks up or validates
            ''' the other.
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
            ''' This ParcelID is a String column of the position history table. The property makes
            ''' no link to the settlement table's ParcelID.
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
            ''' With Option Strict Off, if the column held a Double, CType would round it to Decimal
            ''' precision. A Double 0.1 would then read back as 0.1D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Face value, costs, book values, market values, gains and accrued interest
                    ' are Decimal columns. Rates, ratios, prices and yields are Double columns.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' If the column type is Decimal, the value keeps its scale, so 100.50D reads
                    ' back with two decimal places.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    ' Decimal keeps base-10 amounts exact. For example, 0.1 + 0.2 stays 0.3 in
                    ' Decimal, while in Double it is not exactly 0.3.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are separate stored amounts. No getter converts one into the other
            ''' with ExchgRate.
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
            ''' DevCostFC is read and written on its own. Setting CostFC does not update it.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    ' Status is returned exactly as stored, with no trimming or case change. A
                    ' comparison that ignores padding or case has to do that itself.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn),String)
                End Get
                Set
                    ' Writing the same Status again still raises ColumnChanging and ColumnChanged,
                    ' even though the stored text does not differ.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are two stored columns. Neither getter adds interest or
            ''' computes one from the other.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    ' Adding the two book values as Decimal keeps the sum exact: 1000.10D + 0.20D
                    ' gives 1000.30D.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are stored side by side. The getters do not check
            ''' that one equals the other multiplied by ExchgRate.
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
            ''' RefMarketValueFC and LastMarketValue are read with the same unchecked Decimal cast.
            ''' Choosing which market value to use is left to the caller.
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
            ''' For example, a MarketValueFC of 100D times an ExchgRate of 1.1 gives the Double
            ''' 110.00000000000001, while 100D * CDec(1.1) gives 110.0D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' In VB, a Decimal multiplied by a Double yields a Double. A product such as
                    ' MarketValueFC * ExchgRate therefore loses Decimal exactness unless the rate
                    ' is passed through CDec first.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn),Double)
                End Get
                Set
                    ' A Double such as 0.1 is already inexact when stored. Converting it into a
                    ' Decimal column later does not recover the intended base-10 value.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock and UnrealisedGainsExchg are separate Decimal amounts. Nothing
            ''' here adds them together or checks them against ValGains.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    ' Reading this gain as Decimal throws on DBNull, like every other getter here.
                    ' A position with no gain recorded must be checked before summing, or the
                    ' whole total fails.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' These properties do not parse or check the text. Any numeric use of it needs a
            ''' conversion by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' These String columns sit beside the Decimal gain columns but are read and
                    ' written independently. Setting the amount does not touch them, and the
                    ' reverse holds too.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn) = value
                End Set
            End Property
            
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
            ''' DRGainsExchg and CRGainsExchg form the same String pair beside UnrealisedGainsExchg
            ''' that the stock pair forms beside UnrealisedGainsStock.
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
            ''' ValGains is a stored value, not a sum of the unrealised gain columns. Changing those
            ''' columns leaves it as it was.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' A Double getter returns NaN or infinity unchanged if the column holds one.
                    ' Only DBNull makes it throw.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn),Double)
                End Get
                Set
                    ' Double.NaN can be stored and is not DBNull, so IsNull on this column stays
                    ' False for it.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Dividing a Decimal by this Double gives a Double, so 5D / 0.0 yields Infinity
            ''' instead of throwing DivideByZeroException.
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
            ''' PriceCurr, PurchaseYTM and ValueYTM are Doubles. A value computed as 0.1 + 0.2 is
            ''' 0.30000000000000004, so comparing it with = 0.3 fails and needs a tolerance.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' PurchaseYTM and ValueYTM are separate columns. Neither getter derives one
                    ' from the other or from PriceCurr.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' Being Decimal, this combines exactly with BookValue or MarketValueSC. Adding
                    ' a Double column to it instead turns the result into Double.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict Off, a Double passed to this property is converted to
                    ' Decimal first, so 0.1 passed as a Double is stored as 0.1D.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
