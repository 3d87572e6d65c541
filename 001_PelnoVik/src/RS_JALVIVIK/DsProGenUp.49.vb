' Gives typed access to the cells of one result row in a DataSet, so callers read and write its
' figures as Decimal, or as Integer for one column, instead of boxed Object values. Each property
' has a getter and a setter that both use the DataRow indexer, keyed by a DataColumn object taken
' from the row's owning-table field; that field is the only state these members share. Getters
' convert the stored Object and turn the InvalidCastException from a DBNull cell into a
' StrongTypingException, so callers must test for null before reading a column that may be empty.
' Setters write straight back, and DataRow applies its own column-type and row-state rules.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' SecCostTran reads and writes one Decimal cell; the attributes make the debugger step
            ''' over this accessor, so breakpoints belong in the calling code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecCostTran() As Decimal
                Get
                    ' The Try covers only the conversion, so other exceptions the indexer raises,
                    ' such as DeletedRowInaccessibleException when a deleted row is read, pass
                    ' through unchanged.
                    Try 
                        ' Indexing by the DataColumn object, not by the column name, ties the read
                        ' to this table's column; a stored 12.5D comes back as 12.5 exactly.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.SecCostTranColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' A DBNull.Value cell cannot convert to Decimal, so the cast fails and is
                        ' rethrown with the original exception kept as the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostTran' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' The parameter is a Decimal, so this setter can never store DBNull; clearing
                    ' the cell means assigning DBNull.Value through the indexer some other way.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.SecCostTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckZeroAll holds a Decimal figure and uses the same read, convert and rethrow path
            ''' as the other Decimal accessors of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckZeroAll() As Decimal
                Get
                    Try 
                        ' CType on an Object performs a runtime conversion rather than a bare
                        ' unbox, so a cell holding another numeric type, such as an Integer 5,
                        ' still returns 5D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckZeroAllColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message names both the column and the table, so a failure raised
                        ' deep inside a loop over many rows still points at the empty cell.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZeroAll' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events and, for an unchanged row already in the table, moves
                    ' its RowState to Modified.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckZeroAllColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckTB exposes its column as Decimal; when the cell holds DBNull the getter throws
            ''' rather than returning zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckTB() As Decimal
                Get
                    Try 
                        ' Example: a cell holding 0D returns 0, while a DBNull cell throws, so
                        ' zero and empty stay distinct for every caller.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckTBColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message is built from two literals joined with a line continuation;
                        ' where the string is split has no effect on the final text.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckTB' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed into the row's Object storage; if the column's DataType
                    ' cannot take it, DataRow throws ArgumentException and the cell keeps its old
                    ' value.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckTBColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckBS is a Decimal accessor with no fallback value, so code that may meet an empty
            ''' cell has to check for DBNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckBS() As Decimal
                Get
                    Try 
                        ' During an edit opened with BeginEdit, the indexer without a version
                        ' argument returns the Proposed value; outside an edit it returns Current.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckBSColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is translated here; any other exception type
                        ' from the conversion reaches the caller as it is.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBS' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' While the row is inside BeginEdit, this write is held as a proposed value
                    ' until EndEdit commits it or CancelEdit drops it.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckBSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckBFTB reads and writes one Decimal cell through the column object of the owning
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckBFTB() As Decimal
                Get
                    Try 
                        ' The column object must belong to this row's table; DataRow rejects a
                        ' column from another table with an ArgumentException before any value is
                        ' read.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckBFTBColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The cast exception becomes the inner exception, so its own description
                        ' of the failed conversion stays available for logging.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBFTB' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No range check is applied: any Decimal, negative values included, is
                    ' accepted unless the column or table adds a constraint of its own.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckBFTBColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckVal is the Integer accessor of this row, so its reads return a 32-bit whole
            ''' number rather than a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckVal() As Integer
                Get
                    Try 
                        ' The runtime conversion turns a stored 7 into the Integer 7; a DBNull
                        ' cell fails the cast just as it does for the Decimal columns.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckValColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' The message follows the same pattern as the Decimal properties, so a
                        ' single StrongTypingException handler covers empty-cell reads of every
                        ' column.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckVal' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' With Option Strict Off, a Decimal or Long argument narrows to Integer
                    ' implicitly at the call site, and a value above Integer.MaxValue throws
                    ' OverflowException there before the row is touched.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CheckValColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalUnits gives Decimal access to its own column; reads and writes never touch any
            ''' other cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalUnits() As Decimal
                Get
                    Try 
                        ' Decimal holds up to 28 significant digits in base ten, so a value such
                        ' as 1000.1234 passes through getter and setter without binary rounding.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TotalUnitsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Catching by exception type limits the translation to failed conversions;
                        ' indexer errors keep their own types.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnits' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The written value becomes the Current version while the value from the last
                    ' AcceptChanges stays as Original, so RejectChanges can restore it.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TotalUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalUnitsBF follows the same Decimal pattern, bound to a column object that no
            ''' other accessor here uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalUnitsBF() As Decimal
                Get
                    Try 
                        ' Example: a cell holding 250D returns 250; the same cell holding
                        ' DBNull.Value makes this line throw and the Catch below take over.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TotalUnitsBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so callers can catch
                        ' it together with other DataSet errors through that base type.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnitsBF' in table 'pBoAAAUPricingTrnSelectFundUPListByDate"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Outside an explicit edit each write commits on its own; wrapping several
                    ' property writes in BeginEdit and EndEdit raises RowChanging and RowChanged
                    ' once for the whole group.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TotalUnitsBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsCreated reads and writes one Decimal cell and, like the other accessors, gives
            ''' no default for an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsCreated() As Decimal
                Get
                    Try 
                        ' Decimal is a value type, so the caller gets a copy; changing it alters
                        ' nothing in the row until it is written back through the setter.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsCreatedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The second constructor argument carries the failed cast, so its stack
                        ' trace stays attached to the new exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                                "ate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A constraint on the table that covers this column can throw from inside the
                    ' indexer during this write; the setter does not catch it.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsCreatedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsReInvest gives Decimal access to its own column object; reads and writes never
            ''' reach other cells of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsReInvest() As Decimal
                Get
                    Try 
                        ' A negative stored value such as -15.5D comes back unchanged; no sign or
                        ' range check is applied on the way out.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsReInvestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Loops over many rows can avoid this throw by calling the row's IsNull
                        ' with the same column before reading.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReInvest' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                                "Date' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value goes in as given; any rounding to a fixed number of decimal places
                    ' has to happen before this assignment.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsReInvestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsRedeem exposes a Decimal column through the same indexer for reading and
            ''' writing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsRedeem() As Decimal
                Get
                    Try 
                        ' Example: after UnitsRedeem = 40.25D this line returns 40.25, read back
                        ' from the row itself rather than from a cached field.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsRedeemColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Because the cast error is replaced, code that catches
                        ' InvalidCastException around this property never sees a failure on an
                        ' empty cell.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsRedeem' in table 'pBoAAAUPricingTrnSelectFundUPListByDat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column is marked ReadOnly, this assignment on a row already in the
                    ' table throws ReadOnlyException and the cell stays as it was.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsRedeemColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsBonus reads and writes one Decimal cell and keeps no state of its own beyond
            ''' the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsBonus() As Decimal
                Get
                    Try 
                        ' Decimal has no null, so a caller that wants Nothing for an empty cell
                        ' must test the cell first and map DBNull itself.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsBonusColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Every read of an empty cell builds a new exception, so testing first is
                        ' also cheaper when many rows may be empty.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'pBoAAAUPricingTrnSelectFundUPListByDat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Under Option Strict Off a Double argument converts to Decimal implicitly at
                    ' the call site, keeping only about fifteen significant digits from the
                    ' Double.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.UnitsBonusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarCreated is a Decimal accessor over its own column, with the same read and
            ''' write rules as the unit figures above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarCreated() As Decimal
                Get
                    Try 
                        ' Decimal keeps the scale it was stored with, so a cell set to 1.50D
                        ' returns a value that prints as "1.50" and still compares equal to 1.5D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarCreatedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message says which column failed, so one handler wrapped around a
                        ' block that reads several columns can still tell them apart.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarCreated' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                                "Date' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After this write the owning DataSet's HasChanges reports True until
                    ' AcceptChanges runs, so updates made here are picked up by GetChanges.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarCreatedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarReinvest reads and writes one Decimal cell through its table's column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarReinvest() As Decimal
                Get
                    Try 
                        ' A row added with NewRow and not yet in the table can still be read here,
                        ' since the indexer returns its proposed value.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarReinvestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The failing cast ends the getter; no partial or default value is
                        ' returned to the caller.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarReinvest' in table 'pBoAAAUPricingTrnSelectFundUPListB"& _ 
                                "yDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' For a row whose state is Added, this write changes the cell but leaves the
                    ' state Added rather than moving it to Modified.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarReinvestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarRedeem is a Decimal accessor; like the others it throws on an empty cell
            ''' instead of returning zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarRedeem() As Decimal
                Get
                    Try 
                        ' Example: a cell holding 1000000.00D returns that value with its two
                        ' decimal places intact.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarRedeemColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The original exception travels as InnerException, which holds the type
                        ' details of the failed conversion.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarRedeem' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                                "ate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DataRow gives no locking, so writes to the same row from several threads
                    ' need outside synchronisation.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarRedeemColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarBonus gives Decimal access to its own column and uses the shared conversion
            ''' and rethrow path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarBonus() As Decimal
                Get
                    Try 
                        ' A cell holding the Decimal 0D returns 0; only a DBNull cell reaches the
                        ' Catch below.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarBonusColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The table name in the message is fixed text, so the message names
                        ' pBoAAAUPricingTrnSelectFundUPListByDate whatever the table is called at
                        ' run time.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarBonus' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                                "ate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The change is made in memory only; nothing here writes it to a database or
                    ' other store.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DollarBonusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GAV reads and writes one Decimal cell of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GAV() As Decimal
                Get
                    Try 
                        ' Reading the cell does not change RowState; only the setter below marks
                        ' the row as changed.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.GAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Callers reading GAV and NAV together get a separate exception for each
                        ' empty cell, named by column.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GAV' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' Setting GAV writes only its own column; no other cell of this row is updated
                    ' from it here.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.GAVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NAV reads and writes one Decimal cell of this row in the same way as GAV.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    Try 
                        ' Example: a stored 10.2345D returns 10.2345 with all four decimal places
                        ' intact.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.NAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The throw leaves the row untouched, so the caller can set the cell and
                        ' read it again.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' The value is written as passed, with no check against other columns of the
                    ' row.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.NAVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EquityLoc gives Decimal access to its own column, with the shared rules for empty
            ''' cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EquityLoc() As Decimal
                Get
                    Try 
                        ' Once AcceptChanges has run, the indexer returns the committed value,
                        ' which is also the Original version.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.EquityLocColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message ends with the column name in quotes, so searching logs for
                        ' 'EquityLoc' finds this failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EquityLoc' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A write here and a later RejectChanges put the cell back to the last
                    ' committed value.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.EquityLocColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EquityFXN reads and writes one Decimal cell through its own column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EquityFXN() As Decimal
                Get
                    Try 
                        ' A value larger than any column scale limit is not trimmed here; the
                        ' Decimal comes back exactly as it was stored.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.EquityFXNColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The getter either returns a Decimal or throws; it never returns Nothing
                        ' or a sentinel.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EquityFXN' in table 'pBoAAAUPricingTrnSelectFundUPListByDate'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing the same Decimal that is already there still goes through the
                    ' indexer and its change events.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.EquityFXNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BondLoc gives Decimal access to its own column, following the pattern of the Equity
            ''' columns above it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BondLoc() As Decimal
                Get
                    Try 
                        ' Example: a stored -2500D returns -2500; negative values pass straight
                        ' through.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BondLocColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Translating the exception makes an empty cell show up as a data error
                        ' rather than as a casting bug in the calling code.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BondLoc' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write lands in this row only; rows for other dates or funds held in the
                    ' same table are separate DataRow objects.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BondLocColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BondFXN reads and writes one Decimal cell of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BondFXN() As Decimal
                Get
                    Try 
                        ' The conversion reads the Object held in the cell; the cell itself is not
                        ' changed by reading it.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BondFXNColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message and inner exception together show which column was empty and
                        ' where the cast failed.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BondFXN' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An assignment to a row that has been deleted fails inside the indexer and is
                    ' not caught here.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.BondFXNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Trusts gives Decimal access to its own column with the shared read and write rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Trusts() As Decimal
                Get
                    Try 
                        ' Example: a stored 0.0001D returns 0.0001 exactly, since Decimal keeps
                        ' small fractions without binary error.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TrustsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Only a failed cast is wrapped; other failures surface with their
                        ' original types.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Trusts' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter returns nothing, so callers see a failed write only as an
                    ' exception from the indexer.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TrustsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Repo reads and writes one Decimal cell of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Repo() As Decimal
                Get
                    Try 
                        ' The runtime conversion also accepts a cell holding a numeric string,
                        ' since CType on an Object parses strings into Decimal.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.RepoColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Callers can use this exception type to skip a row with a missing Repo
                        ' figure and carry on.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Repo' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is boxed and stored as given; nothing here turns zero into DBNull
                    ' or the other way round.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.RepoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Cash gives Decimal access to its own column and, like every accessor here, throws on
            ''' an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cash() As Decimal
                Get
                    Try 
                        ' Example: a stored 75000.5D returns 75000.5, and a later read after a
                        ' write returns the new value.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CashColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The throw happens on read, not on fill, so a row can hold DBNull in this
                        ' cell without trouble until Cash is read.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Cash' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' When the row is in the middle of BeginEdit, this value stays proposed and is
                    ' not visible as Current until EndEdit.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CashColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevMV reads and writes one Decimal cell of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevMV() As Decimal
                Get
                    Try 
                        ' The getter performs no arithmetic; it returns the stored figure as it
                        ' is.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DevMVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message text follows the shared pattern, with only the column name
                        ' changed.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DevMV' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' A value written here counts as a change, so GetChanges includes this row
                    ' afterwards.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.DevMVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OthersMV gives Decimal access to its own column with the shared rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthersMV() As Decimal
                Get
                    Try 
                        ' Example: a cell holding 3D returns 3; a cell holding DBNull throws
                        ' instead of returning 0.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthersMVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Catching StrongTypingException around a loop lets a caller skip a row
                        ' with an empty OthersMV cell and go on to the next.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthersMV' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Each write goes through the indexer's change tracking, events and constraint
                    ' checks.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.OthersMVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CashFX reads and writes one Decimal cell through its own column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashFX() As Decimal
                Get
                    Try 
                        ' The getter reads the cell again on every call, so it always reflects the
                        ' latest write.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CashFXColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The inner exception keeps the conversion detail, while the outer message
                        ' names the column.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CashFX' in table 'pBoAAAUPricingTrnSelectFundUPListByDate' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here replaces the whole cell value; no part of the old value is
                    ' kept.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.CashFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeCreditor gives Decimal access to its own column and follows the shared read and
            ''' write path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeCreditor() As Decimal
                Get
                    Try 
                        ' Example: a stored 120.75D returns 120.75 exactly.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeCreditorColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' An empty TradeCreditor cell stops the read here; nothing is computed in
                        ' its place.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeCreditor' in table 'pBoAAAUPricingTrnSelectFundUPListBy"& _ 
                                "Date' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write raises the table's column-change events, so handlers attached to
                    ' the table see every update made here.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeCreditorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MngtDebtor reads and writes one Decimal cell of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngtDebtor() As Decimal
                Get
                    Try 
                        ' The returned value is a copy and stays the same even if the cell is
                        ' written after the read.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtDebtorColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message gives the column name so a failure here is not mistaken for
                        ' one on TradeDebtor.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MngtDebtor' in table 'pBoAAAUPricingTrnSelectFundUPListByDate"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter writes only this column; it never adjusts a matching creditor or
                    ' debtor figure.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtDebtorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDebtor gives Decimal access to its own column with the shared rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDebtor() As Decimal
                Get
                    Try 
                        ' Example: a stored 0D returns 0 and does not throw; only a DBNull cell
                        ' reaches the Catch.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeDebtorColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapping keeps the message about an empty cell apart from other data
                        ' errors the indexer may raise.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDebtor' in table 'pBoAAAUPricingTrnSelectFundUPListByDate"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is stored in this row only; matching it against other rows is left
                    ' to the caller.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.TradeDebtorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MngtCreditor reads and writes one Decimal cell, following the same pattern as the
            ''' other accessors of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngtCreditor() As Decimal
                Get
                    Try 
                        ' The conversion returns the stored Decimal; a cell holding DBNull cannot
                        ' convert and jumps to the Catch.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtCreditorColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' This is the same rethrow as in the other accessors, naming MngtCreditor
                        ' so the failing column is clear.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MngtCreditor' in table 'pBoAAAUPricingTrnSelectFundUPListByD"& _ 
                                "ate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the same indexer as every setter here, so row state
                    ' and change events follow the same rules.
                    Me(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.MngtCreditorColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
