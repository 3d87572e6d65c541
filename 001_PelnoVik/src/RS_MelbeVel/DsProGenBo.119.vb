' Gives typed, column-by-column access to the rows of three tables held in the DsProGenBo DataSet:
' a position history row, an equity holding row and an account movement row. Each property reads
' or writes one cell by indexing the row with a DataColumn object taken from the row's owning
' typed table. Reads convert the boxed cell value with CType, and writes go through the DataRow
' indexer, which handles validation and change tracking. The holding and movement rows store their
' owning table in the constructor, and every accessor in those types relies on that stored
' reference. Guarded getters report a DBNull cell as StrongTypingException, and matching IsXNull
' and SetXNull methods let callers test for or clear such cells first.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexPositionMstHstRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads the cell through the column object exposed by the row's typed table and converts
        ''' it with CType. This getter has no Try wrapper, so a DBNull cell or a value that cannot
        ''' become Decimal raises the conversion's own InvalidCastException, unlike the guarded
        ''' getters further down. DebuggerNonUserCode makes the debugger step over this accessor,
        ''' and every other one here, when only user code is being debugged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn),Decimal)
            End Get
            Set
                ' The assignment goes through the DataRow indexer. The indexer checks the value
                ' against the column's DataType and constraints, raises ColumnChanging and
                ' ColumnChanged on the table, and marks an unchanged row as Modified. Inside
                ' BeginEdit the value stays proposed until EndEdit, or until CancelEdit discards
                ' it.
                Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same unguarded Decimal pattern as PreAcqSC. Unboxing a Decimal keeps its
        ''' scale exactly, so a stored 1.10 reads back as 1.10, not as 1.1 or as a rounded binary
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string cell is returned through CType with no guard. A DBNull cell is not turned into
        ''' an empty string here; the Visual Basic conversion from DBNull to String throws
        ''' InvalidCastException, which reaches the caller unwrapped.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer cell read by unboxing conversion. The setter passes an Integer to the indexer,
        ''' which converts it to the column's DataType; an assignment that the column cannot take is
        ''' rejected there, not in this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read with no null guard. A DBNull cell raises InvalidCastException rather than
        ''' reading as zero or NaN.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded Double pattern as fPriceMultiple. NaN and infinities pass through the
        ''' setter unchanged, because neither this code nor the indexer range-checks a Double.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short cell. CType narrows the stored value to 16 bits, so a cell holding a wider
        ''' integer, such as 40000, raises OverflowException on read instead of wrapping. A stored
        ''' value of 1200 reads back as 1200. The setter cannot supply a value outside -32768 to
        ''' 32767 because its parameter is already Short.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer flag read and written with no null guard. The code places no limit on which
        ''' integer values may be stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read straight from the cell. Units and precision are whatever the cell holds; no
        ''' rounding is applied on read or write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DurationColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DurationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read with no guard. Monetary-style values keep their exact decimal scale through
        ''' the getter and setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell with no guard. An empty string and DBNull behave differently here: the empty
        ''' string reads back as an empty string, while DBNull throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded string pattern as qInvType. The value is stored and returned as given,
        ''' with no trimming or case change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BCCColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column is read as Integer despite the property's name. CType narrows any wider
        ''' stored integer, so a value past the Int32 range raises OverflowException on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read paired with PreAcqSC. Neither property derives its value from the other;
        ''' each reads only its own cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell read with no guard. Nothing in this accessor checks the format of the
        ''' prefix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell read with no guard. A DBNull cell raises InvalidCastException from the
        ''' conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is the Visual Basic name for System.DateTime. The getter unboxes the stored
        ''' DateTime and keeps whatever Kind the cell holds. With no null guard, a DBNull cell fails
        ''' the conversion with InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell read with no guard, paired with KeyInDate. Neither setter fills in the other
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetCurrentEquityHoldingByFIFORow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor. Every property
        ''' and null helper below uses it to fetch column objects rather than looking columns up by
        ''' name, so it must be set before any accessor runs.
        ''' </summary>
        Private tablepGetCurrentEquityHoldingByFIFO As pGetCurrentEquityHoldingByFIFODataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can call it. The DataRowBuilder is supplied by the
        ''' owning DataTable when that table creates a row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to its table, which makes Me.Table available for
            ' the cast on the next line.
            MyBase.New(rb)
            ' The cast succeeds only when the owning table is a
            ' pGetCurrentEquityHoldingByFIFODataTable; any other table type throws
            ' InvalidCastException here. A row of this type can therefore exist only inside that
            ' table.
            Me.tablepGetCurrentEquityHoldingByFIFO = CType(Me.Table,pGetCurrentEquityHoldingByFIFODataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded string read, unlike FreezeUnit and CurrentUFV below. A DBNull cell throws the
        ''' raw InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. Only FreezeUnit and CurrentUFV in this row type have null
        ''' helpers, so this getter offers no way to check for null before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped in Try because this cell can be DBNull. The InvalidCastException from converting
        ''' DBNull is caught and rethrown as StrongTypingException naming the column and table, with
        ''' the original exception kept as InnerException. Call IsFreezeUnitNull first to avoid the
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreezeUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FreezeUnit' in table 'pGetCurrentEquityHoldingByFIFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same guarded read as FreezeUnit. For example, after SetCurrentUFVNull,
        ''' IsCurrentUFVNull returns True and reading CurrentUFV throws StrongTypingException.
        ''' Assigning 12.5D afterwards makes IsCurrentUFVNull return False and the getter return
        ''' 12.5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CurrentUFV' in table 'pGetCurrentEquityHoldingByFIFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull tests the cell's default version for DBNull and does not throw on a null
        ''' cell. That makes it the check to run before reading FreezeUnit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFreezeUnitNull() As Boolean
            Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn)
        End Function
        
        ''' <summary>
        ''' System.Convert.DBNull is DBNull.Value, stored through the same indexer the setter uses.
        ''' Change events fire, and a column whose AllowDBNull is False rejects the call with an
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFreezeUnitNull()
            Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CurrentUFV. Returns True exactly when the guarded getter would throw
        ''' StrongTypingException because of DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrentUFVNull() As Boolean
            Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn)
        End Function
        
        ''' <summary>
        ''' Clears CurrentUFV to DBNull through the indexer. The row's state and events change just
        ''' as they would for an ordinary assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrentUFVNull()
            Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_AccountMovementRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning table reference for the movement row, set once in the constructor. Every accessor
        ''' below depends on it to reach its column objects.
        ''' </summary>
        Private tablesp_AccountMovement As sp_AccountMovementDataTable
        
        ''' <summary>
        ''' Friend constructor fed a DataRowBuilder by the owning table. MyBase.New must run first
        ''' so that Me.Table is set before the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not an
            ' sp_AccountMovementDataTable, so rows of this type come only from that table.
            Me.tablesp_AccountMovement = CType(Me.Table,sp_AccountMovementDataTable)
        End Sub
        
        ''' <summary>
        ''' Every getter in this row type is guarded. A DBNull cell becomes StrongTypingException
        ''' naming the column and sp_AccountMovement, with the underlying InvalidCastException as
        ''' InnerException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.GLCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GLCode' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.GLCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read. A zero balance and a missing balance stay distinct: 0 reads back
        ''' as 0, while DBNull throws unless IsStartBalNull is checked first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.StartBalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StartBal' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.StartBalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read. Nothing here relates this value to TotCredit or to the balances;
        ''' each property reads only its own cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotDebit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.TotDebitColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TotDebit' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotDebitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as TotDebit. The setter stores the value as given, with no sign
        ''' check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotCredit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.TotCreditColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TotCredit' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotCreditColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read. For example, take a row where StartBal holds 100 and EndBal is
        ''' DBNull. StartBal returns 100, IsEndBalNull returns True, and reading EndBal throws
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.EndBalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EndBal' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.EndBalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read. The value comes only from this cell and is never computed from the
        ''' debit, credit or balance properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotMov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.TotMovColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TotMov' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotMovColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded string read. The getter does not derive the value from GLCode, and the setter
        ''' does not update GLCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.ShortGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShortGL' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.ShortGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded string read. An empty string is a real value and reads back normally; only
        ''' DBNull throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetAccType' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded string read. The text is returned exactly as stored, with no trimming.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.GLDescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GLDescription' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded string read. A DBNull cell still surfaces as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qRptGrp1ID' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded string read. DBNull is reported as StrongTypingException naming this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetCodeDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AssetCodeDescription' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True for a DBNull GLCode cell without throwing. Check it before reading GLCode
        ''' to avoid StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.GLCodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value through the indexer. A column that disallows nulls rejects the
        ''' write, and change events fire as for any assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            Me(Me.tablesp_AccountMovement.GLCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StartBal. Lets a caller treat a missing balance differently from a stored
        ''' 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStartBalNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.StartBalColumn)
        End Function
        
        ''' <summary>
        ''' Clears StartBal to DBNull. Reading StartBal afterwards throws until a value is assigned
        ''' again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStartBalNull()
            Me(Me.tablesp_AccountMovement.StartBalColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for TotDebit, run against the row's default version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotDebitNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.TotDebitColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotDebitNull()
            Me(Me.tablesp_AccountMovement.TotDebitColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for TotCredit. Returns True exactly when the TotCredit getter would throw
        ''' because of DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotCreditNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.TotCreditColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotCreditNull()
            Me(Me.tablesp_AccountMovement.TotCreditColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for EndBal. Checking it first avoids the StrongTypingException path in the
        ''' EndBal getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndBalNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.EndBalColumn)
        End Function
        
        ''' <summary>
        ''' Sets EndBal to DBNull through the indexer. The row state changes just as it does for a
        ''' normal assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndBalNull()
            Me(Me.tablesp_AccountMovement.EndBalColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for TotMov. Does not throw for a DBNull cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotMovNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.TotMovColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotMovNull()
            Me(Me.tablesp_AccountMovement.TotMovColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ShortGL. An empty string counts as not null here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShortGLNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.ShortGLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShortGLNull()
            Me(Me.tablesp_AccountMovement.ShortGLColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for qAssetAccType. Returns True only for DBNull, not for an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.qAssetAccTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for GLDescription. Run it before the guarded getter to skip the exception
        ''' path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountMovement.GLDescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value to GLDescription. A column that disallows nulls rejects the write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLDescriptionNull()
            Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
