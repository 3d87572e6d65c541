' Defines strongly typed row classes nested in the dsCALSAVOAccounting DataSet. Each class wraps a
' DataRow so callers can read and write its columns through named, typed properties instead of the
' untyped column indexer. Each constructor receives a DataRowBuilder, casts the row's owning
' DataTable to the matching typed table, and keeps it in a field that every accessor then uses to
' reach its column object. Getters convert the stored object with CType, and setters write through
' the DataRow indexer, so DataRow itself supplies change tracking, column events and type
' coercion. Some columns add DBNull handling with a Try block that turns the cast failure into
' StrongTypingException, plus IsXNull and SetXNull helpers; the other getters surface the raw
' InvalidCastException when a cell holds DBNull.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOSettlementCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The Friend constructor means an aaDORDAVIOSettlementCodeCalsavoRow is created only
        ''' through the DataRowBuilder that a DataTable supplies when it makes a new row, so code
        ''' outside the assembly gets rows from the typed table rather than with New. None of this
        ''' class's property getters guards against DBNull, so check DataRow.IsNull on the column
        ''' first whenever a value may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to the builder's table, and Me.Table only holds
            ' that table after this call returns, which is why the cast on the next line must
            ' follow it.
            MyBase.New(rb)
            ' Caches the owning table as its typed table so each property can index by a
            ' DataColumn object instead of searching by name. CType on a reference type is a plain
            ' cast, so a row built for a table of any other type throws InvalidCastException here,
            ' at construction, rather than in a later property call.
            Me.tableaaDORDAVIOSettlementCodeCalsavo = CType(Me.Table,aaDORDAVIOSettlementCodeCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Indexing by the DataColumn object resolves straight to the column, with no name
        ''' comparison on each read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleCode() As String
            Get
                ' CType on the boxed cell runs the Visual Basic string conversion, which throws
                ' InvalidCastException for a DBNull cell; with no Try block here, that exception
                ' reaches the caller unwrapped.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer coerces the value to the column's DataType
                ' and raises ColumnChanging and ColumnChanged on the table. An Unchanged row
                ' becomes Modified, unless BeginEdit is in effect, in which case the change stays
                ' proposed until EndEdit.
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write path as qSettleCode, against a separate column, so setting one never
        ''' touches the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleType() As String
            Get
                ' A DBNull cell fails this conversion with InvalidCastException, exactly as in
                ' qSettleCode.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                ' Description follows the unguarded string pattern, so an empty description must
                ' be stored as a string and not as DBNull, or this getter throws.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageBasis() As String
            Get
                ' BrokerageBasis is read as text only; nothing in this accessor checks it against
                ' the numeric columns that follow.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The numeric accessors use Double, and the getter unboxes through the Visual Basic
        ''' numeric conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Maximum() As Double
            Get
                ' A cell holding 250.0 returns 250.0, but a DBNull cell throws
                ' InvalidCastException and never reads back as 0.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn),Double)
            End Get
            Set
                ' The Double is boxed and stored. If the column's DataType cannot hold it, DataRow
                ' converts the value or rejects it with ArgumentException before any column event
                ' fires.
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaximumLS() As Double
            Get
                ' MaximumLS is read independently of Maximum; neither accessor derives one value
                ' from the other.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Minimum() As Double
            Get
                ' Minimum and Maximum are stored without any cross-check, so a row can hold a
                ' Minimum larger than its Maximum unless callers or the database prevent it.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinimumLS() As Double
            Get
                ' MinimumLS pairs with MaximumLS the way Minimum pairs with Maximum, with the same
                ' absence of any ordering check.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fix1, Amt1 and Rate1 start four parallel column triples that run through Fix4, Amt4 and
        ''' Rate4. Each accessor is independent, so writing one member of a triple leaves the other
        ''' two unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix1() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix1Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt1() As Double
            Get
                ' Amt1 is returned as a Double, so a DBNull cell throws InvalidCastException, as
                ' in every getter of this row.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt1Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1() As Double
            Get
                ' Rate1 is stored as given; no scaling or range check happens here, so 0.5 and 50
                ' are both accepted unchanged.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix2() As Double
            Get
                ' Fix2 begins the second triple and mirrors Fix1 against its own column.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix2Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt2() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt2Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate2Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix3() As Double
            Get
                ' Fix3 begins the third triple; its accessors behave exactly like those of the
                ' first two.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix3Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt3() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt3Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate3Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix4() As Double
            Get
                ' Fix4 begins the fourth and last triple of the set.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix4Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt4() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt4Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate4() As Double
            Get
                ' Rate4 closes the triples; code that loops over the four triples must name each
                ' property explicitly, because the class offers no indexed access to them.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' The getter unboxes to a Visual Basic Date (System.DateTime). A DBNull cell
                ' throws InvalidCastException, so test the column with IsNull wherever the value
                ' can be absent.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                ' The Date is stored with whatever time-of-day and Kind it carries; no truncation
                ' to a date happens in this setter.
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy follows the unguarded string pattern, so a DBNull cell throws on read.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetGLItemCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed table this row belongs to. It is set once in the constructor and read by
        ''' every accessor, and it is the same object as Me.Table, only typed.
        ''' </summary>
        Private tablesp_GetGLItemCode As sp_GetGLItemCodeDataTable
        
        ''' <summary>
        ''' Follows the same construction path as the settlement code row: the builder comes from
        ''' the table when it creates the row, and the typed table is captured from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The reference cast fails with InvalidCastException if the builder's table is not an
            ' sp_GetGLItemCodeDataTable.
            Me.tablesp_GetGLItemCode = CType(Me.Table,sp_GetGLItemCodeDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the settlement code row, this getter is guarded. It is the pattern for a column
        ''' that may hold DBNull and works together with IsqGLCodeNull and SetqGLCodeNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                ' The Try exists only to translate a failed DBNull conversion; the cast itself is
                ' the same as in the unguarded getters.
                Try 
                    Return CType(Me(Me.tablesp_GetGLItemCode.qGLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, and the original
                    ' InvalidCastException is kept as the inner exception. For example, a row
                    ' whose qGLCode cell is DBNull throws here with a message naming 'qGLCode' and
                    ' 'sp_GetGLItemCode'.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qGLCode' in table 'sp_GetGLItemCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' A String argument cannot carry DBNull, so this setter cannot mark the column as
                ' absent; SetqGLCodeNull does that.
                Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqGLCodeNull() As Boolean
            ' DataRow.IsNull is True when the cell holds DBNull. Calling this before reading
            ' qGLCode avoids the StrongTypingException.
            Return Me.IsNull(Me.tablesp_GetGLItemCode.qGLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqGLCodeNull()
            ' Stores Convert.DBNull, which is DBNull.Value. Afterwards IsqGLCodeNull returns True
            ' and the qGLCode getter throws until a string is written again.
            Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateFeeAccrualJournalPMEOMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The table reference is captured, but this class declares no typed column properties, so
        ''' the row's data is reached only through the inherited DataRow indexers, by name or by
        ''' column.
        ''' </summary>
        Private tablespCreateFeeAccrualJournalPMEOM As spCreateFeeAccrualJournalPMEOMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first so that Me.Table refers to the builder's table
            ' before the cast below.
            MyBase.New(rb)
            ' The reference cast fails with InvalidCastException if the builder's table is not an
            ' spCreateFeeAccrualJournalPMEOMDataTable.
            Me.tablespCreateFeeAccrualJournalPMEOM = CType(Me.Table,spCreateFeeAccrualJournalPMEOMDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateFeeAccrualPMEOMPmtJournalRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table reference used by MinRollDate and its null helpers.
        ''' </summary>
        Private tablespCreateFeeAccrualPMEOMPmtJournal As spCreateFeeAccrualPMEOMPmtJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Capturing the typed table here lets MinRollDate reach MinRollDateColumn directly.
            Me.tablespCreateFeeAccrualPMEOMPmtJournal = CType(Me.Table,spCreateFeeAccrualPMEOMPmtJournalDataTable)
        End Sub
        
        ''' <summary>
        ''' A Date value cannot itself be null, so this row represents an absent MinRollDate as
        ''' DBNull in the cell, detected through IsMinRollDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinRollDate() As Date
            Get
                Try 
                    ' For a cell holding a date, this returns it unboxed; for DBNull, the
                    ' conversion throws and the Catch below rewraps the error.
                    Return CType(Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The two string pieces are joined into a single message; the split falls
                    ' inside a word and leaves the text unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinRollDate' in table 'spCreateFeeAccrualPMEOMPmtJournal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writing any Date replaces a DBNull cell, and IsMinRollDateNull then returns
                ' False.
                Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMinRollDateNull() As Boolean
            ' Test this before reading MinRollDate; a True result means the getter would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMinRollDateNull()
            ' Clears the date by storing DBNull.Value, the only state that IsMinRollDateNull
            ' reports as True.
            Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor assigns a typed table field that every property below reads, so each
        ''' accessor depends on this cast succeeding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Runs first so that Me.Table is bound before the cast on the next line.
            MyBase.New(rb)
            ' Casts the owning table to pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable; a
            ' table of any other type fails here with InvalidCastException.
            Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate = CType(Me.Table,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                ' EOMDate is unguarded, so a DBNull cell throws InvalidCastException on read.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' qFundCode is read as plain text; this row applies no check linking it to
                ' FundCurrency.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rates in this row are Double, while the matching fee amounts are Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, multiplying this Decimal by a Double rate compiles and silently
        ''' yields a Double. For example, MngFee 100D times MngFeeRate 0.015 gives the Double 1.5,
        ''' so convert explicitly when a Decimal result is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                ' Unboxes through the Visual Basic Decimal conversion, which keeps the cell's
                ' exact scale, for example 12.50D stays 12.50D.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayDate() As Date
            Get
                ' MngFeePayDate is unguarded; when no pay date is stored as DBNull, reading it
                ' throws instead of returning a default date.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                ' TrusteeFee follows the same Decimal pattern as MngFee, including the silent
                ' Double result when it is multiplied by TrusteeFeeRate.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeePayDate() As Date
            Get
                ' The three pay dates are read and written independently; nothing here keeps them
                ' in any order relative to EOMDate.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFee() As Decimal
            Get
                ' PerfFee is the third Decimal fee amount and has the same unguarded DBNull
                ' behavior.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeePayDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTotalProfit() As Decimal
            Get
                ' PerfFeeTotalProfit is stored as given; no relation to PerfFee or PerfFeeRate is
                ' computed or enforced by this accessor.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Of the string columns in this row, the three pay flags are the ones whose getters are
        ''' guarded against DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayFlag() As String
            Get
                Try 
                    ' Returns the flag text when present; a DBNull cell fails the conversion and
                    ' is rewrapped below.
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table, and the original
                    ' InvalidCastException is kept as the inner exception, so a caller can
                    ' distinguish an absent flag from other errors.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFundGrpND"& _ 
                            "ate' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a string here clears any DBNull, and IsMngFeePayFlagNull then returns
                ' False.
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like MngFeePayFlag; test DataRow.IsNull on TrusteeFeePayFlagColumn to avoid the
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The split string joins into one message naming 'TrusteeFeePayFlag' and the
                    ' table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFun"& _ 
                            "dGrpNDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded in the same way; DataRow.IsNull on PerfFeePayFlagColumn tells whether reading it
        ''' will throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Builds the StrongTypingException message for PerfFeePayFlag, keeping the
                    ' cast error as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFundGr"& _ 
                            "pNDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeTax() As Decimal
            Get
                ' The tax amounts are Decimal and unguarded, like the fee amounts they sit beside.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTax() As Decimal
            Get
                ' PerfFeeTax completes the three tax columns; each is independent of its fee and
                ' rate.
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeePayFlagNull() As Boolean
            ' True when the MngFeePayFlag cell holds DBNull, which is exactly the case in which
            ' the guarded getter throws.
            Return Me.IsNull(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeePayFlagNull()
            ' Stores DBNull.Value in MngFeePayFlag, after which IsMngFeePayFlagNull returns True
            ' and the getter throws StrongTypingException until a string is written again.
            Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
