Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports FendarenCommonLib



Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexPositionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The debugger steps over members marked DebuggerNonUserCode, so an exception thrown
            ''' inside one of them shows up at the calling line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                ' DataRow.IsNull is true only for DBNull. An empty string or a zero is a stored
                ' value and gives False.
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.DescriptionColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull, so a later IsDescriptionNull call returns True. On a row that is
            ''' Unchanged inside a table, this write makes RowState Modified, and calling
            ''' RejectChanges before the next AcceptChanges brings the earlier description back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it goes through the
                ' DataRow indexer like any other value, so a column that does not allow DBNull
                ' raises an exception here.
                Me(Me.tablev_LorvoVexPositionTrn.DescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Passing the DataColumn object instead of a column name skips the lookup by name. A
            ''' column object that belongs to some other table makes DataRow throw ArgumentException
            ''' here instead of returning False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCPNameNull() As Boolean
                ' Check this before reading the counterparty name as a String. Converting DBNull
                ' to String throws InvalidCastException and does not give an empty string.
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.CPNameColumn)
            End Function
            
            ''' <summary>
            ''' If the row is between BeginEdit and EndEdit, the DBNull goes into the proposed
            ''' version only. CancelEdit then drops it, and the earlier counterparty name comes
            ''' back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCPNameNull()
                ' Clears the counterparty name to DBNull. A later IsCPNameNull call then returns
                ' True, which assigning an empty string would not do.
                Me(Me.tablev_LorvoVexPositionTrn.CPNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' On a row whose RowState is Deleted, this test throws DeletedRowInaccessibleException
            ''' instead of returning a Boolean. Check RowState first when walking a table that may
            ''' hold deleted rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCountryNull() As Boolean
                ' Each Is/Set pair works on exactly one column. Testing qCountry says nothing
                ' about qAssetClass or the other fields.
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qCountryColumn)
            End Function
            
            ''' <summary>
            ''' Assigning through the indexer raises the table's ColumnChanging event with DBNull as
            ''' the proposed value. A handler that throws there stops the write, and qCountry keeps
            ''' what it held.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCountryNull()
                ' Nothing is compared before the write, so the assignment and its column events
                ' still happen when qCountry already holds DBNull.
                Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A database NULL loaded into the table by a data adapter arrives as DBNull, so this
            ''' returns True for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                ' IsNull reads the row's default version. That is the proposed value while the row
                ' is being edited and the current value otherwise.
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn)
            End Function
            
            ''' <summary>
            ''' Once AcceptChanges runs, the DBNull written here becomes the original value, and
            ''' RejectChanges can no longer bring the old asset class back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Nothing is cached in the row. Every call reads the column again, so a change made
            ''' through the indexer or a typed setter shows up on the next call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqManagerCodeNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn)
            End Function
            
            ''' <summary>
            ''' Outside BeginEdit, this single assignment is a complete edit, and the table raises
            ''' RowChanging and RowChanged for it at once. Inside BeginEdit, those row events wait
            ''' for EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqManagerCodeNull()
                Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqKLSESectorNull() As Boolean
                ' qKLSESector and KLSESectorName are separate columns and are tested separately.
                ' One can be DBNull while the other holds a value.
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn)
            End Function
            
            ''' <summary>
            ''' Once the row has been added to a table, a column marked ReadOnly rejects this write
            ''' with ReadOnlyException, and the value stays as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqKLSESectorNull()
                Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Called from inside a ColumnChanging handler for this column, this still reports the
            ''' value from before the change. The incoming value is only in the event's
            ''' ProposedValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCshTypeDescNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn)
            End Function
            
            ''' <summary>
            ''' A handler on the table's ColumnChanged event sees DBNull in e.ProposedValue for this
            ''' write, the same as for any other SetNull call in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCshTypeDescNull()
                Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For a row just built with NewRow, the column starts at its DefaultValue.
            ''' DataColumn's default for that is DBNull, so a fresh row returns True here unless the
            ''' column was given another default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqIssuerCodeNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn)
            End Function
            
            ''' <summary>
            ''' On a row not yet added to a table, RowState is Detached and stays Detached after
            ''' this write. No original version is kept until the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqIssuerCodeNull()
                Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsListedFlagNull() As Boolean
                ' This returns True only for DBNull. A stored flag value, including False or zero,
                ' gives False.
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.ListedFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetListedFlagNull()
                ' Clears the flag column to DBNull, which is distinct from any stored flag value.
                Me(Me.tablev_LorvoVexPositionTrn.ListedFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The Is methods never throw just because a column is DBNull. They fail only on a
            ''' deleted row or a foreign column, which makes them the place to test before any typed
            ''' read of the stock cycle.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCycleNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.StockCycleColumn)
            End Function
            
            ''' <summary>
            ''' Each call writes one column. To clear several columns and raise the row events only
            ''' once, wrap the calls in BeginEdit and EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCycleNull()
                Me(Me.tablev_LorvoVexPositionTrn.StockCycleColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKLSESectorNameNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.KLSESectorNameColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the value does not clear a column error set earlier with SetColumnError.
            ''' HasErrors stays as it was until ClearErrors or a new SetColumnError call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKLSESectorNameNull()
                Me(Me.tablev_LorvoVexPositionTrn.KLSESectorNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsInternalSectorNameNull() As Boolean
                ' InternalSectorName is its own column, separate from both KLSE sector columns
                ' above.
                Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.InternalSectorNameColumn)
            End Function
            
            ''' <summary>
            ''' On a row that was Unchanged, the value from the last AcceptChanges stays available
            ''' as DataRowVersion.Original until the next AcceptChanges. DataSet.GetChanges includes
            ''' the row in the meantime.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetInternalSectorNameNull()
                Me(Me.tablev_LorvoVexPositionTrn.InternalSectorNameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend, so only code in this assembly can call it. Rows are built by the DataTable's
            ''' row builder and not created directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the table held by the builder. Me.Table
                ' is only usable after this call, so it must stay first.
                MyBase.New(rb)
                ' CType throws InvalidCastException if the builder's table is not a
                ' pvLorvoVexPositionTrnGetTrnMstExtDataTable. A row of this class therefore always
                ' belongs to that table type.
                Me.tablepvLorvoVexPositionTrnGetTrnMstExt = CType(Me.Table,pvLorvoVexPositionTrnGetTrnMstExtDataTable)
            End Sub
            
            ''' <summary>
            ''' None of the getters in this class checks for DBNull first. Reading any column that
            ''' holds DBNull throws InvalidCastException, for String, Date, Double, Decimal and
            ''' Short alike.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' With Option Strict Off this CType is a runtime conversion from Object. It
                    ' works for a stored string and throws for DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEventTrxIDColumn),String)
                End Get
                Set
                    ' The setter writes through the DataRow indexer. Column constraints such as
                    ' MaxLength, ReadOnly or AllowDBNull are checked here and can throw.
                    ' ColumnChanging and ColumnChanged events fire before the value is kept.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads the default version: the proposed value while the row is in edit mode and the
            ''' current value otherwise. For a Deleted row the read throws
            ''' DeletedRowInaccessibleException before the cast is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTrnCodeColumn),String)
                End Get
                Set
                    ' Text is stored exactly as given, with no trimming and no case change. A code
                    ' with a trailing space and the same code without it are two different values
                    ' for any later comparison.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' To read without risking InvalidCastException, first test the base DataRow.IsNull
            ''' with the same column object, then call this getter only when that returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qProductTypeColumn),String)
                End Get
                Set
                    ' This setter does no conversion of its own. Assigning Nothing hands a null
                    ' String reference straight to the indexer and does not turn it into an empty
                    ' string.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The text can be as long as the column's MaxLength permits. A MaxLength of -1, which
            ''' is DataColumn's default, means no limit is checked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The returned String keeps the value as it was at the moment of the read. A later set
            ''' on the row does not change a string already held by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleIDColumn),String)
                End Get
                Set
                    ' DataView filters and sorts over this table see the new value at once, so a
                    ' row can move within a view, or leave it, right after this set.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataTable.Select and DataView RowFilter comparisons on this column follow the
            ''' table's CaseSensitive property, which is False by default. There, a lower-case and
            ''' an upper-case group match even though = in code may treat them as different.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter always takes the default version. To compare the old and new voucher
            ''' text after an edit, read the column through the base indexer with
            ''' DataRowVersion.Original and DataRowVersion.Current.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string written here is a stored value. A Select filter such as MasterBuyID
            ''' IS NULL therefore will not find this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qTranMethod is a Short, so it holds values from -32768 to 32767.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' If the stored value is a wider number, this conversion narrows it at
                    ' runtime. For example, 40000 throws OverflowException instead of wrapping.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTranMethodColumn),Short)
                End Get
                Set
                    ' A value that cannot be converted to the column's type throws when it is
                    ' assigned. The row keeps its old value in that case.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Comparing the returned text with = in Visual Basic uses the calling file's Option
            ''' Compare setting. Lower-case and upper-case fund codes match only under Option
            ''' Compare Text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The value is kept as a String, so leading zeros survive: "007" reads back as "007"
            ''' and never as 7.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Date getters and setters carry no time zone. Two rows compare correctly only if
            ''' every writer stores dates on the same basis.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' A DBNull trade date throws InvalidCastException here. No default date is
                    ' returned.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TradeDateColumn),Date)
                End Get
                Set
                    ' A Date in Visual Basic cannot hold Nothing. Assigning Nothing here stores
                    ' Date.MinValue as a real value, and that value is not DBNull.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Comparisons with another Date include the time of day. Two values on the same
            ''' calendar day but with different times are not equal, so compare the .Date parts when
            ''' only the day matters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Subtracting two of these Dates gives a TimeSpan. For a pay date three days after the
            ''' trade date, (PayDate - TradeDate).Days is 3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so AddYears or AddDays works on the returned copy. The row
            ''' changes only when the result is assigned back through this setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter does not compare the new value with the old one. Writing back the same
            ''' date still changes an Unchanged row to Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RevDate follows the same rule as the other dates: an empty column throws on read
            ''' instead of giving Date.MinValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RevDateColumn),Date)
                End Get
                Set
                    ' To clear this date, assign DBNull.Value through the base indexer with the
                    ' same column. This typed setter accepts only a Date.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RevDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter throws for DBNull and the setter takes only a String, so this property
            ''' cannot put the counterparty code back to DBNull. Use the base indexer for that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Prices and yields here are Double, which is binary floating point. For example, 0.1
            ''' + 0.2 gives 0.30000000000000004, so compare them with a tolerance and not with
            ''' equality.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' A DBNull price throws InvalidCastException on read. Zero is never returned
                    ' for a missing price.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn),Double)
                End Get
                Set
                    ' A Double setter accepts Double.NaN and the infinities and stores them like
                    ' any other value. Because NaN never equals itself, NaN = NaN is False in
                    ' later checks.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double.ToString follows the current culture, so 1.5 prints as 1,5 under a culture
            ''' that uses a comma separator. Pass CultureInfo.InvariantCulture for fixed text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double keeps about 15 to 17 significant digits. Digits beyond that are already
            ''' lost when a value becomes a Double, before this setter ever sees it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSYTM is a Double like TranYTM. Both are open to small rounding differences when
            ''' compared with each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Profit, settled value, face value and costs are Decimal, so sums of amounts such as
            ''' 0.10 + 0.20 give exactly 0.30.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' Mixing these Decimal amounts with the Double prices needs an explicit
                    ' conversion. With Option Strict Off it happens silently, and precision
                    ' follows the Double side.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn),Decimal)
                End Get
                Set
                    ' Decimal holds 28 or 29 significant digits. A sum that goes past
                    ' Decimal.MaxValue throws OverflowException instead of becoming infinity as a
                    ' Double would.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps the scale it was given. 1.10D and 1.1D are equal under =, but ToString
            ''' gives 1.10 and 1.1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRateSF is a Double. Multiplying it into a Decimal cost turns the product into a
            ''' Double unless it is converted back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' After converting a Double product back with CDec, Math.Round on a Decimal
                    ' uses banker's rounding by default: Math.Round(2.345D, 2) gives 2.34 and
                    ' Math.Round(2.355D, 2) gives 2.36.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn),Double)
                End Get
                Set
                    ' A rate of zero is stored without complaint. Dividing a Decimal by CDec of it
                    ' throws DivideByZeroException, while dividing a nonzero Double by it gives
                    ' infinity.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Math.Round on a Double works on the binary value. Math.Round(2.675, 2) gives 2.67,
            ''' because 2.675 is held as slightly less than that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Multiplying two Decimals stays Decimal and exact within 28 digits: 100.50D * 3D
            ''' gives 301.50, with the scale of 2 kept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CummFV and CummCost are separate stored columns. Setting CostSC, CostFC or
            ''' UnitFaceValue does not update them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal division rounds to the digits it can hold. 1D / 3D gives
            ''' 0.3333333333333333333333333333, so a cost split three ways and summed back comes to
            ''' 0.9999999999999999999999999999.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Going from Decimal to Double and back is not exact. CDbl drops digits past about 15
            ''' significant ones, and CDec of the resulting Double does not restore them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Adding to this total takes a read, an add and a write back. Only the final
            ''' assignment raises column events, because the read has no side effects on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nothing in this property rejects a negative amount. Decimal subtraction can go below
            ''' zero without any error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranSCControl is stored as Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    ' Comparing this Decimal with AccSCControl needs CDec or Decimal.Parse on the
                    ' String side. Both use the current culture, so "1.5" parses differently where
                    ' the comma is the decimal separator.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccSCControl is stored as a String, not a Decimal like TranSCControl. Copying one to
            ''' the other needs an explicit conversion, which with Option Strict Off happens at
            ''' runtime and can throw on non-numeric text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCControl() As String
                Get
                    ' A DBNull value throws InvalidCastException here, as with the other String
                    ' columns in this class.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn),String)
                End Get
                Set
                    ' With Option Strict Off, assigning a Decimal to this String property converts
                    ' it with the current culture, so 1.5D is stored as "1,5" under a
                    ' comma-separator culture.
                    Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
