' Gives typed, per-column access to rows of several tables in the dsCALSAVOSystem DataSet, and
' defines the argument objects that report row changes. Each row class keeps a reference to its
' owning typed table, set once in its constructor. Every property reads or writes a cell through
' DataRow's indexer, using a column object taken from that table. Getters convert the stored
' Object to the column's type; when a DBNull cell makes that conversion fail, they throw
' StrongTypingException, so callers should call the matching Is...Null method first. Each
' event-argument class pairs one typed row with a DataRowAction, both fixed at construction and
' exposed read-only.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class LorvoVexRollPendingListViewRow
            Inherits DataRow
            
            ''' <summary>
            ''' Text of RollIndexDesc for this row. The column object comes from
            ''' tableLorvoVexRollPendingListView, which must already refer to this row's table
            ''' whenever the property is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RollIndexDesc() As String
                Get
                    ' The Try exists only to translate a conversion failure. CType cannot turn
                    ' DBNull into a String, so reading a null RollIndexDesc lands in the Catch
                    ' instead of returning Nothing or an empty string.
                    Try 
                        Return CType(Me(Me.tableLorvoVexRollPendingListView.RollIndexDescColumn),String)
                    Catch e As InvalidCastException
                        ' Rethrows as StrongTypingException with the original InvalidCastException
                        ' as InnerException. For example, reading RollIndexDesc after
                        ' SetRollIndexDescNull ends here rather than handing back a value.
                        Throw New System.Data.StrongTypingException("The value for column 'RollIndexDesc' in table 'LorvoVexRollPendingListView' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Writing goes through DataRow's column indexer, so the usual DataRow rules
                    ' apply: column change events fire, the value is checked against the column's
                    ' type and constraints, and inside BeginEdit the change stays proposed until
                    ' EndEdit.
                    Me(Me.tableLorvoVexRollPendingListView.RollIndexDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the RollIndexDesc cell holds DBNull. It tests the raw cell and never
            ''' converts it, so it cannot throw for a null value the way the getter does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRollIndexDescNull() As Boolean
                ' DataRow.IsNull compares the current cell with DBNull. An empty string is a real
                ' value here and gives False.
                Return Me.IsNull(Me.tableLorvoVexRollPendingListView.RollIndexDescColumn)
            End Function
            
            ''' <summary>
            ''' Clears RollIndexDesc. Afterwards IsRollIndexDescNull returns True and the getter
            ''' throws. If the column disallows nulls, DataRow rejects the write with
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRollIndexDescNull()
                ' System.Convert.DBNull is the same DBNull.Value that IsNull tests for, which
                ' keeps this setter and IsRollIndexDescNull in agreement.
                Me(Me.tableLorvoVexRollPendingListView.RollIndexDescColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spSelectRollPendingListRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table, cast once to its typed class so that every property can reach its
            ''' column objects directly. It is assigned only in the constructor.
            ''' </summary>
            Private tablespSelectRollPendingList As spSelectRollPendingListDataTable
            
            ''' <summary>
            ''' A row is built from the DataRowBuilder a DataTable supplies when it creates rows.
            ''' The constructor is Friend, so only code in this assembly can call it directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' Attaches the row to the table carried by the builder. The next line reads
                ' Me.Table, so this call must come first, which Visual Basic also requires of a
                ' base constructor call.
                MyBase.New(rb)
                ' CType throws InvalidCastException if the builder's table is not a
                ' spSelectRollPendingListDataTable. A row of this class therefore can only be
                ' created for that table type.
                Me.tablespSelectRollPendingList = CType(Me.Table,spSelectRollPendingListDataTable)
            End Sub
            
            ''' <summary>
            ''' Integer value of RollSequence. Example: a cell holding 7 returns 7, while a DBNull
            ''' cell makes CType fail and the Catch rethrows. There is no fallback to 0 for a
            ''' missing value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RollSequence() As Integer
                Get
                    Try 
                        ' The column object, not a name string, selects the cell. A renamed column
                        ' keeps working as long as the table still exposes RollSequenceColumn.
                        Return CType(Me(Me.tablespSelectRollPendingList.RollSequenceColumn),Integer)
                    Catch e As InvalidCastException
                        ' The wrapping exception names both the column and the table. When several
                        ' columns of one row are read together, this shows which one was null.
                        Throw New System.Data.StrongTypingException("The value for column 'RollSequence' in table 'spSelectRollPendingList' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' The parameter is a plain Integer, so this setter cannot store null. Use
                    ' SetRollSequenceNull to clear the column.
                    Me(Me.tablespSelectRollPendingList.RollSequenceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qRollIndex follows the RollSequence pattern: an Integer getter that throws
            ''' StrongTypingException on DBNull, and a setter that cannot write null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRollIndex() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablespSelectRollPendingList.qRollIndexColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'qRollIndex' in table 'spSelectRollPendingList' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Stores the Integer boxed in the cell. A value written here is seen at once
                    ' by IsqRollIndexNull, which then returns False.
                    Me(Me.tablespSelectRollPendingList.qRollIndexColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String value of qFundCode. A null cell throws rather than yielding Nothing, so code
            ''' that treats a missing fund code as empty must check IsqFundCodeNull first. A stored
            ''' empty string is returned normally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespSelectRollPendingList.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spSelectRollPendingList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the fund code as given. It passes the same DataRow checks as the
                    ' other setters, including any MaxLength the column defines.
                    Me(Me.tablespSelectRollPendingList.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads qStockCode under the same null rule as qFundCode. The two are separate
            ''' columns, so one can be null while the other holds a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespSelectRollPendingList.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spSelectRollPendingList' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    ' Stored independently of qFundCode; changing one code leaves the other column
                    ' and its null state untouched.
                    Me(Me.tablespSelectRollPendingList.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date value of RollStartDate. Date is a value type, so DBNull cannot map to Nothing
            ''' here; reading a cleared cell throws instead of giving the default date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RollStartDate() As Date
                Get
                    Try 
                        ' CType unboxes the stored Date, including whatever time of day it
                        ' carries; nothing here strips the time portion.
                        Return CType(Me(Me.tablespSelectRollPendingList.RollStartDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RollStartDate' in table 'spSelectRollPendingList' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Date exactly as passed. Comparisons against other dates therefore
                    ' see any time part the caller included.
                    Me(Me.tablespSelectRollPendingList.RollStartDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer value of RollPair, read and written the same way as RollSequence and
            ''' qRollIndex.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RollPair() As Integer
                Get
                    Try 
                        ' Reading throws StrongTypingException for DBNull, so test IsRollPairNull
                        ' first when rows may lack a pair.
                        Return CType(Me(Me.tablespSelectRollPendingList.RollPairColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RollPair' in table 'spSelectRollPendingList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning any Integer, including 0, marks the cell as holding a value rather
                    ' than DBNull.
                    Me(Me.tablespSelectRollPendingList.RollPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only for DBNull. A row with RollSequence = 0 gives False, because 0 is
            ''' a stored value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRollSequenceNull() As Boolean
                ' Checks the row's current values; if the row has a pending edit from BeginEdit,
                ' DataRow uses the proposed value, so the result reflects the edit in progress.
                Return Me.IsNull(Me.tablespSelectRollPendingList.RollSequenceColumn)
            End Function
            
            ''' <summary>
            ''' Example: after this call IsRollSequenceNull returns True and reading RollSequence
            ''' throws. Assigning RollSequence = 4 afterwards makes IsRollSequenceNull False again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRollSequenceNull()
                ' Like every Set...Null in this class, this write is subject to the column's
                ' AllowDBNull setting and raises column change events.
                Me(Me.tablespSelectRollPendingList.RollSequenceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qRollIndex getter. Call it before reading the property whenever the
            ''' column may be empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRollIndexNull() As Boolean
                Return Me.IsNull(Me.tablespSelectRollPendingList.qRollIndexColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qRollIndex. A later read of qRollIndex then throws until a new
            ''' Integer is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRollIndexNull()
                Me(Me.tablespSelectRollPendingList.qRollIndexColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only for DBNull. An empty string in qFundCode counts as a value and returns
            ''' False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablespSelectRollPendingList.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qFundCode. It is the only way in this class to make IsqFundCodeNull return
            ''' True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablespSelectRollPendingList.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qStockCode. It is independent of IsqFundCodeNull, so check each code
            ''' column separately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablespSelectRollPendingList.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qStockCode without affecting any other column of the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablespSelectRollPendingList.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets a caller tell an unset start date apart from a real one before reading
            ''' RollStartDate, whose getter cannot return a null-like Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRollStartDateNull() As Boolean
                Return Me.IsNull(Me.tablespSelectRollPendingList.RollStartDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears RollStartDate. After this, RollStartDate throws on read until a Date is
            ''' assigned again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRollStartDateNull()
                Me(Me.tablespSelectRollPendingList.RollStartDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for RollPair. A pair value of 0 is a stored value and returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRollPairNull() As Boolean
                Return Me.IsNull(Me.tablespSelectRollPendingList.RollPairColumn)
            End Function
            
            ''' <summary>
            ''' Each of the six columns in this row class has a matching Is...Null and Set...Null
            ''' pair; this one clears RollPair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRollPairNull()
                Me(Me.tablespSelectRollPendingList.RollPairColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_LorvoVexRollPendingListRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table reference for this row class. The class declares no column properties,
            ''' so values are read through DataRow's own indexers by name or column.
            ''' </summary>
            Private tablesp_LorvoVexRollPendingList As sp_LorvoVexRollPendingListDataTable
            
            ''' <summary>
            ''' Built from a DataRowBuilder in the same way as spSelectRollPendingListRow. Only code
            ''' in this assembly can call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the row's table is not an
                ' sp_LorvoVexRollPendingListDataTable. This ties the class to that one table type.
                Me.tablesp_LorvoVexRollPendingList = CType(Me.Table,sp_LorvoVexRollPendingListDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexChargesChartRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row whose change is being reported. Row returns whatever the constructor received,
            ''' including Nothing.
            ''' </summary>
            Private eventRow As LorvoVexChargesChartRow
            
            ''' <summary>
            ''' One DataRowAction value, such as Add, Change, Delete or Commit, describing what
            ''' happened to the row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the row reference and action without validating or copying the row's values.
            ''' A handler sees the row's state as it is when the handler reads it, not a snapshot.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexChargesChartRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only, so a handler cannot swap in a different row for later handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexChargesChartRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Check this before reading Row. For Delete on a row whose RowState is Deleted,
            ''' reading typed properties throws DeletedRowInaccessibleException, so use
            ''' DataRowVersion.Original instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexChargesCodeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' LorvoVexChargesCodeRow that changed. It is held by reference, so edits made through
            ''' it by a handler change the row in its table.
            ''' </summary>
            Private eventRow As LorvoVexChargesCodeRow
            
            ''' <summary>
            ''' For Commit, the change came from AcceptChanges and the row's original and current
            ''' values now match.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both values are fixed here. No setter exists, so the event object cannot be reused
            ''' for another row or action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexChargesCodeRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexChargesCodeRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOTranMethodCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' aaDORDAVIOTranMethodCalsavoRow being reported; the class only carries it and does
            ''' not observe the row itself.
            ''' </summary>
            Private eventRow As aaDORDAVIOTranMethodCalsavoRow
            
            ''' <summary>
            ''' For Rollback, the row's pending changes were discarded by RejectChanges, and its
            ''' current values are back to the originals.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOTranMethodCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOTranMethodCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOTransactionCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row and action for one change notification on aaDORDAVIOTransactionCalsavo, fixed at
            ''' construction.
            ''' </summary>
            Private eventRow As aaDORDAVIOTransactionCalsavoRow
            
            ''' <summary>
            ''' For Add, the row has just joined its table and has no original version yet, so only
            ''' current values can be read.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOTransactionCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOTransactionCalsavoRow
                Get
                    ' Returns the same row instance each time, never a copy.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' aaDORDAVIOInvestmentTypeCalsavoRow involved in the change.
            ''' </summary>
            Private eventRow As aaDORDAVIOInvestmentTypeCalsavoRow
            
            ''' <summary>
            ''' For Change, one or more column values differ from the row's previous current
            ''' version.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOInvestmentTypeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIOTransactionCalsavoListRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' paaDORDAVIOTransactionCalsavoListRow carried by this notification.
            ''' </summary>
            Private eventRow As paaDORDAVIOTransactionCalsavoListRow
            
            ''' <summary>
            ''' Handlers that only care about real edits can ignore Commit and Nothing and act on
            ''' Add, Change and Delete.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIOTransactionCalsavoListRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIOTransactionCalsavoListRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' paaDORDAVIOProductTypeCalsavoLookUpRow that changed.
            ''' </summary>
            Private eventRow As paaDORDAVIOProductTypeCalsavoLookUpRow
            
            ''' <summary>
            ''' ChangeOriginal and ChangeCurrentAndOriginal mean the row's original version was also
            ''' rewritten, not only its current values.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIOProductTypeCalsavoLookUpRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIOProductTypeCalsavoLookUpRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' paaDORDAVIOTransactionCalsavoCorpLookUpRow reported by this event.
            ''' </summary>
            Private eventRow As paaDORDAVIOTransactionCalsavoCorpLookUpRow
            
            ''' <summary>
            ''' Delete here can mean the row is still in its table with RowState Deleted until
            ''' AcceptChanges removes it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_DynamicSQLRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' sp_DynamicSQLRow being reported.
            ''' </summary>
            Private eventRow As sp_DynamicSQLRow
            
            ''' <summary>
            ''' The action is stored as an enum value, so comparisons in handlers are plain equality
            ''' tests against DataRowAction members.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_DynamicSQLRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_DynamicSQLRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOProductTypeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' aaDORDAVIOProductTypeCalsavoRow that changed.
            ''' </summary>
            Private eventRow As aaDORDAVIOProductTypeCalsavoRow
            
            ''' <summary>
            ''' Read Action first, because which row versions are readable depends on it, as with
            ''' the other events here.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOProductTypeCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOProductTypeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAPHMSettLegSelectByCPCodeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' pBoAAAPHMSettLegSelectByCPCodeRow carried by this notification.
            ''' </summary>
            Private eventRow As pBoAAAPHMSettLegSelectByCPCodeRow
            
            ''' <summary>
            ''' Commit and Rollback report whole-row transitions; Change reports value edits.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAPHMSettLegSelectByCPCodeRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAPHMSettLegSelectByCPCodeRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAPHMSettleLegCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' BoAAAPHMSettleLegCalsavoRow whose change is reported.
            ''' </summary>
            Private eventRow As BoAAAPHMSettleLegCalsavoRow
            
            ''' <summary>
            ''' With Add, reading DataRowVersion.Original on this row fails, because a newly added
            ''' row has no original values.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAPHMSettleLegCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAPHMSettleLegCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexDiminutionPctTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for a LorvoVexDiminutionPctTrn row change.
            ''' </summary>
            Private eventRow As LorvoVexDiminutionPctTrnRow
            
            ''' <summary>
            ''' What happened to the LorvoVexDiminutionPctTrnRow; check it before deciding which row
            ''' version to read.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexDiminutionPctTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexDiminutionPctTrnRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIONotificationRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' aaDORDAVIONotificationRow that changed.
            ''' </summary>
            Private eventRow As aaDORDAVIONotificationRow
            
            ''' <summary>
            ''' The action passed at construction; it never changes afterwards.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIONotificationRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIONotificationRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class aaDORDAVIONotification_FunctionRolePdfRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the row and action for a change notification on
            ''' aaDORDAVIONotification_FunctionRolePdf. The class is partial, so its members can be
            ''' spread over several declarations.
            ''' </summary>
            Private eventRow As aaDORDAVIONotification_FunctionRolePdfRow
            
            ''' <summary>
            ''' DataRowAction paired with eventRow, set once in the constructor below.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIONotification_FunctionRolePdfRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
        End Class
        
    End Class
    
End Namespace
