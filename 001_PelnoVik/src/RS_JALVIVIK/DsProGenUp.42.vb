Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class LorvoVexUnitTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed row classes inside the DsProGenUp DataSet give named access to the cells of
            ''' three tables: a unit-transaction row with a String fund code and three Decimal
            ''' amounts, a calculation row of seventeen Decimal columns, and a count row holding a
            ''' String fund code. Each property reads and writes through the DataRow indexer, using
            ''' a DataColumn held by the row's owning typed table, so values, column-change events
            ''' and RowState all stay in the underlying DataRow. The constructors of the calculation
            ''' and count rows cast Me.Table once into a field that the accessors reuse. On the
            ''' calculation row each column has a property, an Is...Null check and a Set...Null
            ''' clear, meant to be used test first, then read or clear.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' There is no Try here, unlike the calculation row below. A DBNull fund code
                    ' surfaces as a plain InvalidCastException, not a StrongTypingException. Catch
                    ' that type, or test IsNull on the column before reading.
                    Return CType(Me(Me.tableLorvoVexUnitTrn.qFundCodeColumn),String)
                End Get
                Set
                    ' The string is handed to the indexer as an Object and the column's DataType
                    ' governs how it is stored, so this setter does no trimming, padding or case
                    ' change on the fund code.
                    Me(Me.tableLorvoVexUnitTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Units is a plain Decimal cell with nothing added beyond the cast, so a caller that
            ''' sums Units across many rows must guard each row itself, since one DBNull stops the
            ''' whole loop with an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Units() As Decimal
                Get
                    ' CType of a DBNull to Decimal throws InvalidCastException rather than giving
                    ' 0, so a row with no Units value cannot be read through this property.
                    Return CType(Me(Me.tableLorvoVexUnitTrn.UnitsColumn),Decimal)
                End Get
                Set
                    ' Writing through the DataRow indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. For a row already in the table, it also moves RowState
                    ' to Modified. A Decimal argument can never put the cell back to DBNull.
                    Me(Me.tableLorvoVexUnitTrn.UnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal holds 28 to 29 significant digits in base ten, so money amounts such as
            ''' 1234.56D keep their exact cents here with no binary rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Capital() As Decimal
                Get
                    ' Same DBNull rule as Units. The stored Decimal is returned as is, with no
                    ' rounding or scaling.
                    Return CType(Me(Me.tableLorvoVexUnitTrn.CapitalColumn),Decimal)
                End Get
                Set
                    ' Setting Capital leaves Units and DivEqualn as they were; for example,
                    ' changing Capital from 500D to 750D on a row with Units 10D does not rescale
                    ' Units, and no per-unit figure is derived from the pair in this class.
                    Me(Me.tableLorvoVexUnitTrn.CapitalColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DivEqualn() As Decimal
                Get
                    ' CType from Object to Decimal is a runtime conversion, so the getter returns
                    ' whatever Decimal the cell holds, with zero and negative values passed
                    ' through unchanged.
                    Return CType(Me(Me.tableLorvoVexUnitTrn.DivEqualnColumn),Decimal)
                End Get
                Set
                    ' Units, Capital and DivEqualn are written independently; nothing in this row
                    ' keeps them consistent with one another.
                    Me(Me.tableLorvoVexUnitTrn.DivEqualnColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_UPCalcTaxRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cast once in the constructor, so the accessors never re-cast Me.Table.
            ''' </summary>
            Private tablesp_UPCalcTax As sp_UPCalcTaxDataTable
            
            ''' <summary>
            ''' Friend, so code outside this assembly cannot call New; rows come through
            ''' DataRowBuilder, which the owning table supplies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor takes the table and record from the builder and sets
                ' Me.Table, which is not available until it returns; the cast on the next line
                ' depends on that order.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not an
                ' sp_UPCalcTaxDataTable, so a row of this class only lives in that table type.
                Me.tablesp_UPCalcTax = CType(Me.Table,sp_UPCalcTaxDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RealInc() As Decimal
                Get
                    ' Every getter in this row follows this pattern. Only InvalidCastException is
                    ' wrapped. Reading a deleted row raises DeletedRowInaccessibleException from
                    ' the indexer, and that passes through unchanged.
                    Try 
                        ' A stored zero is a value, not a null: 0D comes back normally and
                        ' IsRealIncNull returns False, so the Is...Null check is how these
                        ' accessors tell a zero result from a missing one.
                        Return CType(Me(Me.tablesp_UPCalcTax.RealIncColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The original cast failure is kept as InnerException. When a result may
                        ' be absent, call IsRealIncNull first. For example, after SetRealIncNull,
                        ' reading RealInc throws until a value such as 1250.75D is assigned again.
                        Throw New StrongTypingException("The value for column 'RealInc' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Decimal and cannot store DBNull; SetRealIncNull is the
                    ' only way to clear this column.
                    Me(Me.tablesp_UPCalcTax.RealIncColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnRealInc() As Decimal
                Get
                    ' Between BeginEdit and EndEdit the indexer reads the proposed value, so a
                    ' cell cleared with SetUnRealIncNull inside an open edit already throws here,
                    ' and CancelEdit brings back the earlier value.
                    Try 
                        ' A DBNull here throws StrongTypingException, as it does for RealInc, even
                        ' when RealInc holds a value. Null checks are per column, not per row.
                        Return CType(Me(Me.tablesp_UPCalcTax.UnRealIncColumn),Decimal)
                    Catch e As InvalidCastException
                        ' StrongTypingException derives from DataException, so one Catch for
                        ' DataException around a run of these reads handles a null in any
                        ' calculation column, and the message then says which column it was.
                        Throw New StrongTypingException("The value for column 'UnRealInc' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing in this setter limits range or sign, so a negative figure such as
                    ' -300D is stored as given; any bound on the amount has to be checked before
                    ' assigning.
                    Me(Me.tablesp_UPCalcTax.UnRealIncColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PermittedExpA() As Decimal
                Get
                    Try 
                        ' PermittedExpA, PermittedExp1 and PermittedExp2 are three separate
                        ' columns; nothing here sums the numbered ones into the lettered one, so
                        ' after PermittedExp1 = 80D and PermittedExp2 = 20D, PermittedExpA still
                        ' holds whatever was last stored in it.
                        Return CType(Me(Me.tablesp_UPCalcTax.PermittedExpAColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PermittedExpA' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' On a row made with NewRow and not yet added, this assignment changes the
                    ' value while RowState stays Detached; the row becomes Added only once it is
                    ' added to the table's rows.
                    Me(Me.tablesp_UPCalcTax.PermittedExpAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TExp() As Decimal
                Get
                    Try 
                        ' Decimal keeps the scale it was stored with, so a cell set to 12.50D
                        ' reads back as 12.50D, not 12.5D, which matters when the value is
                        ' formatted or compared as text.
                        Return CType(Me(Me.tablesp_UPCalcTax.TExpColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TExp' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column is marked ReadOnly, assigning to a row already in the table
                    ' can throw ReadOnlyException from the indexer; the setter does not catch it,
                    ' unlike the read path.
                    Me(Me.tablesp_UPCalcTax.TExpColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TInc() As Decimal
                Get
                    Try 
                        ' TInc and TExp are held apart and no property returns their difference; a
                        ' caller wanting the net figure for TInc 900D and TExp 150D must compute
                        ' 900D - 150D = 750D itself.
                        Return CType(Me(Me.tablesp_UPCalcTax.TIncColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TInc' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.TIncColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DivGain() As Decimal
                Get
                    Try 
                        ' DivGain and AllGainExcDiv are separate cells; with DivGain at 40D and
                        ' AllGainExcDiv at 260D, a combined 300D appears nowhere in the row unless
                        ' a caller stores it.
                        Return CType(Me(Me.tablesp_UPCalcTax.DivGainColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DivGain' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.DivGainColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TExit() As Decimal
                Get
                    Try 
                        ' A StrongTypingException from TExit leaves the other columns of the row
                        ' readable, so a loop over several getters can catch one null and carry on
                        ' with the rest.
                        Return CType(Me(Me.tablesp_UPCalcTax.TExitColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TExit' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning the value the cell already holds still goes through the indexer,
                    ' so the column events fire and an Unchanged row in the table becomes Modified
                    ' even though nothing differs.
                    Me(Me.tablesp_UPCalcTax.TExitColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AllGainExcDiv() As Decimal
                Get
                    Try 
                        ' The same Try and Catch shape repeats in each getter with no shared
                        ' helper, so a change to how nulls are reported has to be made in every
                        ' one of them.
                        Return CType(Me(Me.tablesp_UPCalcTax.AllGainExcDivColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AllGainExcDiv' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.AllGainExcDivColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AggreGrossInc() As Decimal
                Get
                    Try 
                        ' AggreGrossInc is not summed from TInc, DivGain or AllGainExcDiv by this
                        ' row; with TInc 900D and DivGain 40D it still returns whatever was
                        ' stored, for example 1000D.
                        Return CType(Me(Me.tablesp_UPCalcTax.AggreGrossIncColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AggreGrossInc' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.AggreGrossIncColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PermittedExp1() As Decimal
                Get
                    Try 
                        ' Reading PermittedExp1 does not fall back to PermittedExpA or
                        ' PermittedExp2 when its cell is null; the getter throws for its own
                        ' column alone.
                        Return CType(Me(Me.tablesp_UPCalcTax.PermittedExp1Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PermittedExp1' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.PermittedExp1Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PermittedExp2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_UPCalcTax.PermittedExp2Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PermittedExp2' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.PermittedExp2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TaxableIncome is stored, not worked out from the income and expense columns above
            ''' it. Changing PermittedExp1 or AggreGrossInc leaves it as it was.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxableIncome() As Decimal
                Get
                    Try 
                        ' A caller that wants TaxableIncome to track AggreGrossInc less
                        ' PermittedExp1, say 1000D - 200D = 800D, has to assign 800D here itself
                        ' and assign again whenever either input changes.
                        Return CType(Me(Me.tablesp_UPCalcTax.TaxableIncomeColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TaxableIncome' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.TaxableIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TCumTaxTdy, TCumTaxYtdy and TaxIncToday are separate cells. Setting one never
            ''' updates the others, so any arithmetic link between them has to be kept by whoever
            ''' fills the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TCumTaxTdy() As Decimal
                Get
                    Try 
                        ' A DBNull in TCumTaxTdy throws here while TCumTaxYtdy may still read
                        ' normally, so a report that shows both the daily and year-to-date figures
                        ' must guard each one.
                        Return CType(Me(Me.tablesp_UPCalcTax.TCumTaxTdyColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TCumTaxTdy' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.TCumTaxTdyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TCumTaxYtdy() As Decimal
                Get
                    Try 
                        ' TCumTaxYtdy is returned as stored; whether it agrees with any earlier
                        ' TCumTaxTdy is not checked anywhere in this row.
                        Return CType(Me(Me.tablesp_UPCalcTax.TCumTaxYtdyColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TCumTaxYtdy' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.TCumTaxYtdyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxIncToday() As Decimal
                Get
                    Try 
                        ' Example of the per-column rule: with TCumTaxTdy 500D, TCumTaxYtdy 420D
                        ' and TaxIncToday null, the first two read back as stored and this getter
                        ' throws; no value is filled in from 500D - 420D.
                        Return CType(Me(Me.tablesp_UPCalcTax.TaxIncTodayColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TaxIncToday' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_UPCalcTax.TaxIncTodayColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The deferred figures follow the same rule as the cumulative ones: TCumDefYtdy and
            ''' TaxDefToday are read and written independently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TCumDefYtdy() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_UPCalcTax.TCumDefYtdyColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TCumDefYtdy' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing TCumDefYtdy does not touch TaxDefToday; with TCumDefYtdy 300D and
                    ' TaxDefToday 25D, a running total of 325D exists only if a caller computes
                    ' and stores it.
                    Me(Me.tablesp_UPCalcTax.TCumDefYtdyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxDefToday() As Decimal
                Get
                    Try 
                        ' A null here is reported as StrongTypingException in the same form as the
                        ' other columns, with sp_UPCalcTax named as the table in the message.
                        Return CType(Me(Me.tablesp_UPCalcTax.TaxDefTodayColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TaxDefToday' in table 'sp_UPCalcTax' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After a successful assignment, IsTaxDefTodayNull returns False until
                    ' SetTaxDefTodayNull, or RejectChanges back to a null original value, puts
                    ' DBNull back in the cell.
                    Me(Me.tablesp_UPCalcTax.TaxDefTodayColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRealIncNull() As Boolean
                ' IsNull reads the current version of the row. It is the guard to call before the
                ' getter, because a null column makes the getter throw rather than return 0.
                Return Me.IsNull(Me.tablesp_UPCalcTax.RealIncColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRealIncNull()
                ' Convert.DBNull is DBNull.Value. After this call IsRealIncNull returns True and
                ' the RealInc getter throws. Every Set...Null below works the same way for its own
                ' column.
                Me(Me.tablesp_UPCalcTax.RealIncColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnRealIncNull() As Boolean
                ' The check and the UnRealInc getter read the same cell, so test-then-read gives a
                ' consistent answer only if nothing writes the row in between; DataRow writes are
                ' not thread-safe, so shared rows need outside locking.
                Return Me.IsNull(Me.tablesp_UPCalcTax.UnRealIncColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnRealIncNull()
                Me(Me.tablesp_UPCalcTax.UnRealIncColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPermittedExpANull() As Boolean
                ' The Is...Null checks below match the getters one for one. Each tests only its
                ' own column, so a row can mix nulls and values freely.
                Return Me.IsNull(Me.tablesp_UPCalcTax.PermittedExpAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPermittedExpANull()
                ' If the column has AllowDBNull set to False, this assignment can throw
                ' NoNullAllowedException instead of clearing the cell; the Set...Null methods do
                ' not check that first.
                Me(Me.tablesp_UPCalcTax.PermittedExpAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTExpNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.TExpColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTExpNull()
                ' This clears the column through the indexer, so for a row already in the table it
                ' raises the same column events and marks the row Modified, as a normal assignment
                ' does.
                Me(Me.tablesp_UPCalcTax.TExpColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTIncNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.TIncColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTIncNull()
                ' For a row that was Unchanged, RejectChanges after this call restores the earlier
                ' TInc value, while AcceptChanges makes the null the new original.
                Me(Me.tablesp_UPCalcTax.TIncColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDivGainNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.DivGainColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDivGainNull()
                ' SetDivGainNull and the DivGain setter can alternate freely and the last call
                ' wins, so DivGain = 40D followed by SetDivGainNull leaves the cell null and the
                ' getter throwing.
                Me(Me.tablesp_UPCalcTax.DivGainColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTExitNull() As Boolean
                ' The Is...Null methods return a Boolean and do not throw StrongTypingException,
                ' so they are the way to inspect a partly filled row, for example before copying
                ' its values into another row.
                Return Me.IsNull(Me.tablesp_UPCalcTax.TExitColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTExitNull()
                Me(Me.tablesp_UPCalcTax.TExitColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAllGainExcDivNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.AllGainExcDivColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAllGainExcDivNull()
                Me(Me.tablesp_UPCalcTax.AllGainExcDivColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAggreGrossIncNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.AggreGrossIncColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAggreGrossIncNull()
                Me(Me.tablesp_UPCalcTax.AggreGrossIncColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPermittedExp1Null() As Boolean
                ' The answer covers PermittedExp1 alone; a row with PermittedExp1 at 200D and
                ' PermittedExp2 null answers False here and True from IsPermittedExp2Null.
                Return Me.IsNull(Me.tablesp_UPCalcTax.PermittedExp1Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPermittedExp1Null()
                Me(Me.tablesp_UPCalcTax.PermittedExp1Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPermittedExp2Null() As Boolean
                ' This check costs one cell lookup and no exception, which is much cheaper than
                ' reading PermittedExp2 and catching StrongTypingException when the cell may often
                ' be null.
                Return Me.IsNull(Me.tablesp_UPCalcTax.PermittedExp2Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPermittedExp2Null()
                Me(Me.tablesp_UPCalcTax.PermittedExp2Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxableIncomeNull() As Boolean
                ' Because TaxableIncome is stored, this reports only whether that cell was filled,
                ' not whether AggreGrossInc or the expense columns were.
                Return Me.IsNull(Me.tablesp_UPCalcTax.TaxableIncomeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxableIncomeNull()
                Me(Me.tablesp_UPCalcTax.TaxableIncomeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTCumTaxTdyNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.TCumTaxTdyColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTCumTaxTdyNull()
                ' Clearing the daily cumulative figure leaves TCumTaxYtdy and TaxIncToday in
                ' place; blanking the whole set takes one Set...Null call per column.
                Me(Me.tablesp_UPCalcTax.TCumTaxTdyColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTCumTaxYtdyNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.TCumTaxYtdyColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTCumTaxYtdyNull()
                Me(Me.tablesp_UPCalcTax.TCumTaxYtdyColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxIncTodayNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.TaxIncTodayColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxIncTodayNull()
                Me(Me.tablesp_UPCalcTax.TaxIncTodayColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTCumDefYtdyNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.TCumDefYtdyColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTCumDefYtdyNull()
                Me(Me.tablesp_UPCalcTax.TCumDefYtdyColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxDefTodayNull() As Boolean
                Return Me.IsNull(Me.tablesp_UPCalcTax.TaxDefTodayColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxDefTodayNull()
                ' Like each Set...Null in this class, this changes one cell; the row keeps its
                ' other values and its place in the table.
                Me(Me.tablesp_UPCalcTax.TaxDefTodayColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        Partial Public Class pBoAAAUPricingTrnSelectOpenStateCountRow
            Inherits DataRow
            
            ''' <summary>
            ''' The cast result is kept in a field that qFundCode reads on every access, so the row
            ''' stays tied to the table that built it; another table cannot take this row directly
            ''' and has to import a copy instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder's table is not a
                ' pBoAAAUPricingTrnSelectOpenStateCountDataTable.
                Me.tablepBoAAAUPricingTrnSelectOpenStateCount = CType(Me.Table,pBoAAAUPricingTrnSelectOpenStateCountDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        ' Here a DBNull fund code becomes StrongTypingException, while the
                        ' qFundCode of LorvoVexUnitTrnRow throws InvalidCastException for the same
                        ' case. Code that reads both must catch both types, or test IsNull on the
                        ' column first.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        ' The message is two string literals joined with & across a line
                        ' continuation, giving one sentence that names the column and the table.
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'pBoAAAUPricingTrnSelectOpenStateCount'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a string always goes through the indexer, so the column's own
                    ' constraints, such as MaxLength or AllowDBNull, are checked there and can
                    ' throw on write.
                    Me(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qFundCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
