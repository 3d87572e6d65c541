' Typed row classes for the dsCALSAVOAccounting DataSet, each wrapping one DataTable row and
' exposing its columns as typed properties. A table builds each row through a DataRowBuilder. The
' constructor caches the owning table, cast to its typed class, so every accessor can index the
' row by a DataColumn object instead of a column name. Getters read through the DataRow indexer
' and convert with CType. Some wrap that conversion so a DBNull value surfaces as a
' StrongTypingException naming the column and table, while others let the cast fail directly.
' Several guarded columns also get Is...Null and Set...Null helpers that callers check before
' reading.
Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOSettlementCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, and only a DataTable supplies a DataRowBuilder. Rows of this
        ''' class therefore come from the table's NewRow or its load path, not from direct
        ''' construction by outside callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first. It attaches the row to its table, and Me.Table
            ' is not meaningful until it has done so.
            MyBase.New(rb)
            ' Caches the owning table, cast to its typed class, so each property below reaches its
            ' column object directly. If the builder belonged to a table of another type, the cast
            ' throws InvalidCastException here, before any property is touched.
            Me.tableaaDORDAVIOSettlementCodeCalsavo = CType(Me.Table,aaDORDAVIOSettlementCodeCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no try block, unlike the guarded getters further down. A DBNull in the
        ''' column reaches the caller as a raw InvalidCastException from CType. A caller that needs
        ''' to test first can use the base DataRow.IsNull with the table's qSettleCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleCode() As String
            Get
                ' Reads the Current version of the field. For a row already marked Deleted, the
                ' indexer throws DeletedRowInaccessibleException before the cast is reached.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn),String)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and enforces the column's constraints and MaxLength. It also moves an
                ' Unchanged row to Modified, so a later adapter update sends the change.
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same unguarded pattern as qSettleCode. It reads and writes only its own
        ''' column, and nothing here checks it against qSettleCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description uses the same direct cast, so an empty database value loaded as DBNull
        ''' cannot be read through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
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
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maximum and Minimum, and the two LS columns, are independent fields. Nothing in this
        ''' class enforces Minimum &lt;= Maximum, so any such rule belongs to the code that fills or
        ''' reads the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Maximum() As Double
            Get
                ' CType to Double succeeds for a stored numeric value such as 250.75 and returns
                ' 250.75. A DBNull fails the cast with InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn),Double)
            End Get
            Set
                ' The Double is boxed and handed to the column. If the column's DataType differs,
                ' DataColumn converts it on assignment and throws ArgumentException when it
                ' cannot.
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaximumLS() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Double pattern as Maximum. Reading a row whose Minimum was never set and whose
        ''' column has no DefaultValue throws, because a new row starts at DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Minimum() As Double
            Get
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
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fix, Amt and Rate come as four numbered triples, and each member is its own column. This
        ''' class applies no arithmetic across them, so any combination of Fix1, Amt1 and Rate1 is
        ''' computed by callers.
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
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second triple; the accessors match the first, and the triples share no state beyond the
        ''' row itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix2() As Double
            Get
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
        
        ''' <summary>
        ''' Third triple with the same unguarded Double getters and plain setters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix3() As Double
            Get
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
        
        ''' <summary>
        ''' Fourth and last triple. Adding a fifth would need its own columns in the typed table,
        ''' not only properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix4() As Double
            Get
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
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as Date, so a DBNull fails the cast. The value is stored exactly as given, with no
        ''' time-zone adjustment or trimming of the time part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given with no validation. Neither KeyInBy nor KeyInDate is filled
        ''' automatically by this class, so whatever caller creates or edits the row must set them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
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
        ''' Set once in the constructor and read by every accessor. It refers to the same object as
        ''' Me.Table, typed so that columns can be reached as properties.
        ''' </summary>
        Private tablesp_GetGLItemCode As sp_GetGLItemCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Without this assignment, the field stays Nothing and the first property access fails
            ' with a NullReferenceException.
            Me.tablesp_GetGLItemCode = CType(Me.Table,sp_GetGLItemCodeDataTable)
        End Sub
        
        ''' <summary>
        ''' This is a guarded getter. Callers should test IsqGLCodeNull first, because reading a
        ''' DBNull field throws rather than returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                ' The try covers only the indexer read and cast. Only InvalidCastException is
                ' caught, so a DeletedRowInaccessibleException or other indexer failure passes
                ' through unchanged.
                Try 
                    Return CType(Me(Me.tablesp_GetGLItemCode.qGLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException, naming the column and
                    ' table and keeping the original as InnerException. The message assumes DBNull
                    ' is the only reason the cast can fail.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qGLCode' in table 'sp_GetGLItemCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a string here replaces any DBNull, after which IsqGLCodeNull returns
                ' False.
                Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqGLCodeNull() As Boolean
            ' Delegates to DataRow.IsNull on the Current version. It returns True for a freshly
            ' added row whose column has no DefaultValue, and after SetqGLCodeNull.
            Return Me.IsNull(Me.tablesp_GetGLItemCode.qGLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqGLCodeNull()
            ' Stores Convert.DBNull, the same value as DBNull.Value, which a data adapter writes
            ' back as a database NULL. After this, the qGLCode getter throws until a new string is
            ' assigned.
            Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateFeeAccrualJournalPMEOMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning typed table for column lookups and is assigned once in the constructor
        ''' below. This row class declares no column properties of its own.
        ''' </summary>
        Private tablespCreateFeeAccrualJournalPMEOM As spCreateFeeAccrualJournalPMEOMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base construction comes first, then the typed cast, in the same order as the other
            ' row classes. A row handed a table of the wrong type fails at the cast on the next
            ' line.
            MyBase.New(rb)
            Me.tablespCreateFeeAccrualJournalPMEOM = CType(Me.Table,spCreateFeeAccrualJournalPMEOMDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateFeeAccrualPMEOMPmtJournalRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, used by MinRollDate and its null helpers to reach
        ''' MinRollDateColumn.
        ''' </summary>
        Private tablespCreateFeeAccrualPMEOMPmtJournal As spCreateFeeAccrualPMEOMPmtJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateFeeAccrualPMEOMPmtJournal = CType(Me.Table,spCreateFeeAccrualPMEOMPmtJournalDataTable)
        End Sub
        
        ''' <summary>
        ''' This is a guarded Date getter. When IsMinRollDateNull is True, the read throws
        ''' StrongTypingException, so code that treats a missing date as optional must branch on
        ''' that helper before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinRollDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two lines with & only for width. It reads as a
                    ' single sentence naming MinRollDate and its table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinRollDate' in table 'spCreateFeeAccrualPMEOMPmtJournal' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Date clears a previous DBNull. For example, after
                ' SetMinRollDateNull, setting MinRollDate makes IsMinRollDateNull return False and
                ' the getter return that date.
                Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMinRollDateNull() As Boolean
            ' Checks the Current version only, so it reports the latest assignment even before
            ' AcceptChanges is called.
            Return Me.IsNull(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMinRollDateNull()
            ' Puts the column back to DBNull, so the row is written as a database NULL and the
            ' getter throws until a new value is set.
            Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds the row for the fee accrual history table and caches its typed table in the same
        ''' order as the other row classes: base first, then cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate = CType(Me.Table,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter is unguarded, as are qFundCode, FundCurrency and every fee amount, rate, pay
        ''' date and tax property in this row. A DBNull in any of them escapes as
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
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
        ''' Rates in this row are Double, while the fee amounts are Decimal. In VB, a Decimal
        ''' multiplied by a Double yields a Double, so a result meant to stay Decimal must be
        ''' converted back. Binary rounding in the rate can also carry through; 0.1 as a Double is
        ''' not exactly one tenth.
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
        ''' Decimal keeps exact base-ten amounts, so 1234.56 stored here comes back as 1234.56 with
        ''' no binary rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pay date for the management fee, read with a direct Date cast. A row whose fee has no
        ''' pay date yet cannot be read through this property without first checking IsNull on the
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The trustee fee amount, rate and pay date mirror the management fee columns: a Decimal
        ''' amount, a Double rate and a Date, each in its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of TrusteeFee. The row does not recompute either one when the other
        ''' is assigned.
        ''' </summary>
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
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The performance fee follows the same amount, rate and pay-date layout as the other two
        ''' fees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFee() As Decimal
            Get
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
        
        ''' <summary>
        ''' A separate Decimal column. The row does not derive PerfFee from it or from PerfFeeRate,
        ''' so each value is whatever loaded or last set the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTotalProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other columns in this row, the three PayFlag strings are guarded and may hold
        ''' DBNull. Test this one with IsMngFeePayFlagNull, and the other two with the base IsNull
        ''' on their columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Same rewrap as the other guarded getters, keeping the InvalidCastException
                    ' as InnerException. The concatenation only splits the long table name for
                    ' width.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFundG"& _ 
                            "rpNDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like MngFeePayFlag. Its null test goes through DataRow.IsNull with
        ''' TrusteeFeePayFlagColumn from the cached table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectBy"& _ 
                            "FundGrpNDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The third guarded flag. Assigning any string clears DBNull, and the setter stores the
        ''' value without checking it against a fixed set of flag values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFund"& _ 
                            "GrpNDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each tax amount has its own Decimal column beside its fee. Nothing here adds tax to fee,
        ''' so MngFee and MngFeeTax must be read and combined separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Trustee fee tax uses the same unguarded Decimal pattern and is independent of
        ''' TrusteeFee.
        ''' </summary>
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
        
        ''' <summary>
        ''' Performance fee tax uses the same pattern and is independent of PerfFee and
        ''' PerfFeeTotalProfit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeePayFlagNull() As Boolean
            ' Reads the Current version through DataRow.IsNull. It returns True for a new row
            ' without a DefaultValue and after SetMngFeePayFlagNull.
            Return Me.IsNull(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeePayFlagNull()
            ' After this, reading MngFeePayFlag throws StrongTypingException until a string is
            ' assigned again, and an adapter update writes the column as NULL.
            Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
