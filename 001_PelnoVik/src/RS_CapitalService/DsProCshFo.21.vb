' Defines strongly typed DataRow classes nested in the DsProCshFo DataSet. Each class exposes one
' result table's columns as typed properties over the base DataRow indexer. Each constructor casts
' the row's table to its typed table class once, and the accessors take their column objects from
' that reference. Reads convert the stored object with CType, and writes go back through the same
' indexer, so DataRow's own conversion, constraint checks and change tracking apply. Columns with
' nulls use paired methods: IsXxxNull tests for DBNull and SetXxxNull stores it, and callers test
' before reading because a DBNull read throws.
Option Strict Off
Option Explicit On

Namespace RS_CapitalService
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GenCashPoolFundComponentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads Outflow as Decimal. When the cell holds DBNull, CType raises InvalidCastException,
        ''' which is rethrown as StrongTypingException with the original as inner exception. For any
        ''' row where IsOutflowNull returns True, this getter therefore throws, so callers must
        ''' branch on IsOutflowNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Outflow() As Decimal
            Get
                ' The Try covers only the conversion. A column missing from the table would fail
                ' earlier, at the column lookup, with a different exception.
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The literal is split across source lines only. The joined message names both
                    ' the column and the table, so the failing cell can be found from a log alone.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outflow' in table 'sp_GenCashPoolFundComponent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the value to the column's DataType and checks
                ' constraints. It also raises ColumnChanging and ColumnChanged and marks an
                ' Unchanged row as Modified. Storing 0 is a real value, distinct from DBNull; use
                ' SetOutflowNull to clear the cell.
                Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read rule as Outflow, applied to MarketValueSC. A stored number comes back as
        ''' Decimal and DBNull becomes StrongTypingException, so pair reads with
        ''' IsMarketValueSCNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'sp_GenCashPoolFundComponent' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing any Decimal, including 0, makes IsMarketValueSCNull return False
                ' afterwards.
                Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests for DBNull only. An empty string stored in FundName is a value, so this returns
        ''' False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.FundNameColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same singleton as DBNull.Value. If the column disallows nulls, the
        ''' indexer throws NoNullAllowedException instead of storing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only while the qCurrency cell holds DBNull; any string written later, even an empty
        ''' one, makes it False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears qCurrency by storing DBNull. Like the other SetXxxNull methods, it counts as a
        ''' column change and raises the same row events as a normal write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyNull()
            Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for qCPCode, used to decide whether the cell carries a value before reading
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qCPCode; afterwards IsqCPCodeNull returns True until another value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell a missing GLBankBalance apart from a stored zero, which a Decimal read
        ''' alone cannot show.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLBankBalanceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn)
        End Function
        
        ''' <summary>
        ''' Clears GLBankBalance. A later read through a typed getter, if it uses the same Try/Catch
        ''' pattern, would throw rather than return 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLBankBalanceNull()
            Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for Inflow; the usual guard before any arithmetic on the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInflowNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.InflowColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Inflow, marking the amount as absent rather than zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInflowNull()
            Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: a row whose Outflow came back as database NULL gives True here, and reading
        ''' Outflow throws. After Outflow = 250.75D, this returns False and the getter yields
        ''' 250.75.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOutflowNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.OutflowColumn)
        End Function
        
        ''' <summary>
        ''' Undoes a value written through Outflow. Reading Outflow after this call throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOutflowNull()
            Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for MarketValueSC; check it before summing the column across rows, since one
        ''' null cell would otherwise stop the loop with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueSCNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn)
        End Function
        
        ''' <summary>
        ''' Clears MarketValueSC. If the row was Unchanged, it becomes Modified just as with a
        ''' normal assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueSCNull()
            Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FoCshBufferSettingCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor. Every accessor in
        ''' this class reads its column objects from it.
        ''' </summary>
        Private tableFoCshBufferSettingCalsavo As FoCshBufferSettingCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must run first. It attaches the row to its table, which is what Me.Table
            ' returns on the next line.
            MyBase.New(rb)
            ' The row is cast to its typed table once here and cached, so accessors skip the cast
            ' on every read. If the builder's table is not a FoCshBufferSettingCalsavoDataTable, this
            ' line throws InvalidCastException. Because the constructor is Friend, code outside
            ' this assembly cannot call it.
            Me.tableFoCshBufferSettingCalsavo = CType(Me.Table,FoCshBufferSettingCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' This class declares no IsNull or SetNull methods, and none of its five getters has a
        ''' Try/Catch. A DBNull cell therefore surfaces here as a plain InvalidCastException from
        ''' CType, not as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' CType from Object to String succeeds for a stored string and fails for DBNull,
                ' so an empty qFundCode must be stored as an empty string, not as null.
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.qFundCodeColumn),String)
            End Get
            Set
                ' Assigning a string the column cannot hold, for example one longer than a
                ' MaxLength the column sets, makes the indexer throw.
                Me(Me.tableFoCshBufferSettingCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as Double while BufferAbsolute is Decimal. In VB, arithmetic mixing the two widens
        ''' to Double, so convert back with CDec where an exact Decimal result is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BufferPercentage() As Double
            Get
                ' The stored box is converted with CType; a DBNull cell throws
                ' InvalidCastException here, since no guard wraps this read.
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.BufferPercentageColumn),Double)
            End Get
            Set
                ' The Double is boxed and converted to the column's DataType by the indexer before
                ' storing.
                Me(Me.tableFoCshBufferSettingCalsavo.BufferPercentageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps exact base-ten amounts. For example, 1000.10D reads back as 1000.10 with
        ''' no binary rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BufferAbsolute() As Decimal
            Get
                ' Unguarded read: DBNull in BufferAbsolute raises InvalidCastException to the
                ' caller.
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.BufferAbsoluteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.BufferAbsoluteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is System.DateTime. The value is returned exactly as stored, and this code applies
        ''' no time zone or date-only trimming.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Unguarded read: a DBNull KeyInDate throws InvalidCastException instead of
                ' yielding a default date.
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read without a null guard, like the other four properties of this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.KeyInByColumn),String)
            End Get
            Set
                ' The write goes through the same indexer, so it raises the row's change events
                ' and updates its RowState.
                Me(Me.tableFoCshBufferSettingCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenCashProjectionSummaryTotalSumSameDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row, set in the constructor and read by every accessor
        ''' below.
        ''' </summary>
        Private tablesp_GenCashProjectionSummaryTotalSumSameDate As sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Same one-time cast as the other row classes. It throws if the builder's table is of
            ' another type.
            Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = CType(Me.Table,sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
        End Sub
        
        ''' <summary>
        ''' FundName is the one property of this class read without Try/Catch, and the class has no
        ''' null test for it. DBNull here raises InvalidCastException, while each of the other four
        ''' columns has an IsNull and a SetNull method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' The conversion runs on every read; nothing is cached in the row object itself.
                Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read: a DBNull qFundCode becomes StrongTypingException naming the column and
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GenCashProjectionSummaryTotalSum"& _ 
                            "SameDate' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the fund code as given; the setter does no trimming or case change.
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of StockCurrency; check IsStockCurrencyNull before reading rows that may
        ''' lack a currency.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'sp_GenCashProjectionSummaryTota"& _ 
                            "lSumSameDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the SetDate column as Date; DBNull becomes StrongTypingException rather than a
        ''' default DateTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SetDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetDate' in table 'sp_GenCashProjectionSummaryTotalSumSa"& _ 
                            "meDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads TotalSum as Decimal. Example: a cell holding 5000.25 returns 5000.25, and a NULL
        ''' cell throws, so use IsTotalSumNull before adding totals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.TotalSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSum' in table 'sp_GenCashProjectionSummaryTotalSumS"& _ 
                            "ameDate' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assigned total is stored as is; this row does not recompute it from other
                ' rows.
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.TotalSumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: True for a row where qFundCode is NULL, letting callers group such rows
        ''' separately instead of catching StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull; after this call, reading qFundCode throws until a new code is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for StockCurrency.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockCurrency; any constraint on the column can make this throw instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for SetDate; the only way to learn, without an exception, that the date is
        ''' absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSetDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SetDate; IsSetDateNull returns True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSetDateNull()
            Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for TotalSum; a stored 0 returns False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalSumNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.TotalSumColumn)
        End Function
        
        ''' <summary>
        ''' Marks TotalSum as absent rather than zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalSumNull()
            Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.TotalSumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetPlacementandProposeDealRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference for this row, set once by the constructor below.
        ''' </summary>
        Private tablesp_GetPlacementandProposeDeal As sp_GetPlacementandProposeDealDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts once so each of the thirteen properties reaches its column without a lookup by
            ' name.
            Me.tablesp_GetPlacementandProposeDeal = CType(Me.Table,sp_GetPlacementandProposeDealDataTable)
        End Sub
        
        ''' <summary>
        ''' Each getter in this class wraps its CType in the same Try/Catch, so any DBNull read
        ''' throws StrongTypingException naming its column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshTrnID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.qCshTrnIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshTrnID' in table 'sp_GetPlacementandProposeDeal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Write path shared by all properties here: the indexer converts, validates and
                ' records the change.
                Me(Me.tablesp_GetPlacementandProposeDeal.qCshTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    ' Guarded read of qStockCode; a NULL stock code throws rather than returning
                    ' Nothing.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_GetPlacementandProposeDeal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    ' Guarded read of qTrnCode through the cached table's column object.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'sp_GetPlacementandProposeDeal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    ' Guarded read of qFundCode; a StrongTypingException here comes from this
                    ' table, not from the summary table's column of the same name.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GetPlacementandProposeDeal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate is Double, unlike the Decimal amounts in this row. Mixing it with MaturityPrinciple
        ''' or FaceValue in arithmetic produces Double in VB.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    ' Returns the stored Double; DBNull becomes StrongTypingException.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'sp_GetPlacementandProposeDeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of MaturityPrinciple, exact for base-ten amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityPrinciple() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.MaturityPrincipleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityPrinciple' in table 'sp_GetPlacementandProposeDea"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.MaturityPrincipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Try 
                    ' Decimal read of FaceValue; a NULL face value throws StrongTypingException.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.FaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValue' in table 'sp_GetPlacementandProposeDeal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Try 
                    ' Guarded read of SettCurrency as a string.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.SettCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettCurrency' in table 'sp_GetPlacementandProposeDeal' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.SettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setters enforce no order among TradeDate, ValueDate, PayDate and MaturityDate. Any
        ''' relation between these dates must be checked by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'sp_GetPlacementandProposeDeal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    ' Guarded read of ValueDate; DBNull throws rather than giving
                    ' DateTime.MinValue.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.ValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'sp_GetPlacementandProposeDeal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Try 
                    ' Guarded read of PayDate through the same pattern.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.PayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'sp_GetPlacementandProposeDeal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    ' Guarded read of MaturityDate; a row without one throws here.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetPlacementandProposeDeal' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshType() As String
            Get
                Try 
                    ' Guarded read of qCshType as a string; the getter does not check the value
                    ' against any list.
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.qCshTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshType' in table 'sp_GetPlacementandProposeDeal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetPlacementandProposeDeal.qCshTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern for qCPCode. This column is separate from the qCPCode column of
        ''' sp_GenCashPoolFundComponentRow, though the names match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'sp_GetPlacementandProposeDeal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Stores the new value through the indexer, which raises the row's change events
                ' like every other setter here.
                Me(Me.tablesp_GetPlacementandProposeDeal.qCPCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
