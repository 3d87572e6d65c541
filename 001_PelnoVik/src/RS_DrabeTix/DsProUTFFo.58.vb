' Gives typed access to two kinds of rows in a DataSet. Both row classes reach their columns
' through a reference to the row's owning typed table, and they read or write cells through the
' DataRow indexer keyed by DataColumn objects. The first row class only tests columns for DBNull
' or writes DBNull into them. The second row class converts each stored object to String, Date,
' Decimal or Double when read. Its constructor caches the typed table reference before any of its
' accessors can run. Reading a DBNull cell throws instead of returning a default value, so callers
' must check for null first.
Option Strict Off
Option Explicit On


Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spSimulateIncomeDistributionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull into qStockCode through the row's indexer, so it passes the same column
        ''' validation and raises the same ColumnChanging and ColumnChanged events as any other
        ''' assignment. If the column does not allow nulls, the assignment throws
        ''' NoNullAllowedException and the cell is not cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Convert.DBNull is the same object as DBNull.Value, so DataRow.IsNull on this column
            ' returns True once the assignment succeeds.
            Me(Me.tablespSimulateIncomeDistribution.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Delegates to DataRow.IsNull with the column object. It returns True only when the cell
        ''' holds DBNull and False for any stored value, including zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentCodeNull() As Boolean
            ' Passing the DataColumn object rather than a column name avoids a lookup by string on
            ' each call.
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.AgentCodeColumn)
        End Function
        
        ''' <summary>
        ''' Pairs with IsAgentCodeNull: once this runs, IsAgentCodeNull returns True until a
        ''' non-null value is assigned to the column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentCodeNull()
            ' On a row that is already in its table and Unchanged, this assignment moves RowState
            ' to Modified. The original version keeps the previous AgentCode, so a later
            ' RejectChanges restores it.
            Me(Me.tablespSimulateIncomeDistribution.AgentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell a DistMethod that was never set apart from one holding a value,
        ''' without catching an exception from a conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistMethodNull() As Boolean
            ' DataRow.IsNull checks the row's default version: the proposed value while the row is
            ' inside BeginEdit, otherwise the current value.
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.DistMethodColumn)
        End Function
        
        ''' <summary>
        ''' Clearing DistMethod this way only changes the row in memory. Whether DBNull reaches any
        ''' backing store depends on how the caller later saves the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistMethodNull()
            Me(Me.tablespSimulateIncomeDistribution.DistMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells "no value" apart from a real value. For example, a UnitFaceValue of 0 gives False
        ''' here, while only a DBNull cell gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.UnitFaceValueColumn)
        End Function
        
        ''' <summary>
        ''' Clears UnitFaceValue by writing DBNull rather than zero, which keeps a missing face
        ''' value distinct from a zero one for anything that later reads the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitFaceValueNull()
            Me(Me.tablespSimulateIncomeDistribution.UnitFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test as the other Is...Null methods, applied to the CostFC column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostFCNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.CostFCColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull inside a BeginEdit block only changes the proposed version; the current
        ''' value is replaced when EndEdit commits the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostFCNull()
            Me(Me.tablespSimulateIncomeDistribution.CostFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. A flag cell holding False is a stored value, so this
        ''' returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistWTHTaxFlagNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.DistWTHTaxFlagColumn)
        End Function
        
        ''' <summary>
        ''' Clears the flag to DBNull, a third state besides True and False that code reading this
        ''' column has to handle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistWTHTaxFlagNull()
            Me(Me.tablespSimulateIncomeDistribution.DistWTHTaxFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: if GrossProceed holds 1500 this returns False. After SetGrossProceedNull it
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGrossProceedNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.GrossProceedColumn)
        End Function
        
        ''' <summary>
        ''' Only the GrossProceed cell changes; NetProceed and the other columns keep their values,
        ''' because nothing here recomputes related amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGrossProceedNull()
            Me(Me.tablespSimulateIncomeDistribution.GrossProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks NetProceed on its own. A null GrossProceed says nothing about NetProceed, so each
        ''' column needs its own test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNetProceedNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.NetProceedColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into NetProceed; the column's own null rule decides whether the assignment
        ''' is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNetProceedNull()
            Me(Me.tablespSimulateIncomeDistribution.NetProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell a missing WTHTax from a zero one. A cell set to 0 returns False, and
        ''' only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWTHTaxNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.WTHTaxColumn)
        End Function
        
        ''' <summary>
        ''' Clearing WTHTax raises ColumnChanging before the value is stored, so a handler on the
        ''' table can still observe or reject the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWTHTaxNull()
            Me(Me.tablespSimulateIncomeDistribution.WTHTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test as the other Is...Null methods, applied to LocTax; the result depends
        ''' on no other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocTaxNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.LocTaxColumn)
        End Function
        
        ''' <summary>
        ''' Sets LocTax to DBNull without touching WTHTax or ForTax, so the tax columns can be null
        ''' independently of each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocTaxNull()
            Me(Me.tablespSimulateIncomeDistribution.LocTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the null state of ForTax alone, checked against the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsForTaxNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.ForTaxColumn)
        End Function
        
        ''' <summary>
        ''' Assigning DBNull to a row that is not yet in a table still works, and RowState stays
        ''' Detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetForTaxNull()
            Me(Me.tablespSimulateIncomeDistribution.ForTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Gives the null state of NonAllowExp, so calling code can skip or default it before any
        ''' arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNonAllowExpNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.NonAllowExpColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into NonAllowExp; a value of zero is written through the indexer instead,
        ''' not through this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNonAllowExpNull()
            Me(Me.tablespSimulateIncomeDistribution.NonAllowExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether DistPerUnit is absent. A per-unit figure of 0 still counts as present
        ''' and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistPerUnitNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.DistPerUnitColumn)
        End Function
        
        ''' <summary>
        ''' Clears DistPerUnit. Any value derived from it elsewhere on the row, such as a total, is
        ''' not recalculated here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistPerUnitNull()
            Me(Me.tablespSimulateIncomeDistribution.DistPerUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test, applied to DividendEqualization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDividendEqualizationNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.DividendEqualizationColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into DividendEqualization through the indexer, so the change is recorded
        ''' in the row's current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDividendEqualizationNull()
            Me(Me.tablespSimulateIncomeDistribution.DividendEqualizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when TaxableInc holds DBNull, independent of the NonTaxableInc column
        ''' tested next.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxableIncNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.TaxableIncColumn)
        End Function
        
        ''' <summary>
        ''' Clears TaxableInc alone; no rule here keeps it consistent with NonTaxableInc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxableIncNull()
            Me(Me.tablespSimulateIncomeDistribution.TaxableIncColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests NonTaxableInc for DBNull. The two income columns can each be null or set in any
        ''' combination.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNonTaxableIncNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.NonTaxableIncColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into NonTaxableInc, marking an Unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNonTaxableIncNull()
            Me(Me.tablespSimulateIncomeDistribution.NonTaxableIncColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether TranUnit holds DBNull. A unit count of 0 is a stored value and returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranUnitNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.TranUnitColumn)
        End Function
        
        ''' <summary>
        ''' Clears TranUnit by assigning DBNull, subject to the column's AllowDBNull setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranUnitNull()
            Me(Me.tablespSimulateIncomeDistribution.TranUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last null check of this row class: True only when NewUnitPrice holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNewUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tablespSimulateIncomeDistribution.NewUnitPriceColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into NewUnitPrice; like every Set...Null method here it raises the table's
        ''' column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNewUnitPriceNull()
            Me(Me.tablespSimulateIncomeDistribution.NewUnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spUTFMatchingProcessEditRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend limits construction to code in this assembly. Rows are expected to come from the
        ''' table, which supplies the DataRowBuilder when a new row is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, so it must run before Me.Table is
            ' read on the next line.
            MyBase.New(rb)
            ' Caches the typed table that every accessor below uses to find its column objects. If
            ' the builder came from a table of another type, this cast throws InvalidCastException
            ' and no row is created.
            Me.tablespUTFMatchingProcessEdit = CType(Me.Table,spUTFMatchingProcessEditDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other properties in this class, the getter has no Try/Catch. A DBNull cell
        ''' surfaces as the raw InvalidCastException from CType, not as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                ' With Option Strict Off, CType from Object runs a runtime conversion rather than
                ' a plain unbox. DBNull is a value it cannot convert to String.
                Return CType(Me(Me.tablespUTFMatchingProcessEdit.qUTFTrnIDColumn),String)
            End Get
            Set
                ' Writes through the indexer, so the column's type, length and null rules are
                ' applied at assignment time.
                Me(Me.tablespUTFMatchingProcessEdit.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every getter from here on wraps its conversion in a Try block. A DBNull cell is reported
        ''' as a StrongTypingException naming the column and the table, with the original
        ''' InvalidCastException as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    ' Converts the stored object to String. A DBNull cell makes this conversion
                    ' throw, which the Catch below handles.
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows with context so the failing column is named in the message. Callers
                    ' can test DataRow.IsNull on the column first to avoid the exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns the new value as is; any check on its content is left to the column
                ' definition.
                Me(Me.tablespUTFMatchingProcessEdit.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type and cannot hold DBNull, so this getter has no default to return for
        ''' a missing date and throws instead. To clear the column, write DBNull through the
        ''' indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    ' Worked case: if TradeDate holds DBNull, this CType throws and the caller
                    ' gets a StrongTypingException reading "The value for column 'TradeDate' in
                    ' table 'spUTFMatchingProcessEdit' is DBNull."
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes any Date; nothing here orders TradeDate against ValueDate or
                ' SettleDate.
                Me(Me.tablespUTFMatchingProcessEdit.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same conversion and DBNull handling as TradeDate, applied to ValueDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.ValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores ValueDate independently of the other two dates.
                Me(Me.tablespUTFMatchingProcessEdit.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for SettleDate; a null settle date can only be detected without an
        ''' exception by checking for DBNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Date here replaces any DBNull in the cell, after which the getter no
                ' longer throws.
                Me(Me.tablespUTFMatchingProcessEdit.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getter with the DBNull guard; a cell holding a string is returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded String read, applied to qAgentCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qAgentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded String read, applied to qTrnCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded String read, applied to qStockCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter. A stored Decimal converts directly, while DBNull goes to the Catch and
        ''' is rethrown as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.TranUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranUnit' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.TranUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads GrossProceed as Decimal, with no link to NetProceed or the charge columns below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.GrossProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossProceed' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.GrossProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetProceed is read straight from its own cell and is not computed from GrossProceed or
        ''' the charges here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.NetProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetProceed' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.NetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Decimal read, applied to NetInvAmt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.NetInvAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetInvAmt' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.NetInvAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpfrontRate is the only Double property in this class, so values that Decimal holds
        ''' exactly, such as 0.1, are only approximated after conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Try 
                    ' CType to Double converts whatever numeric object the column stores; DBNull
                    ' still fails here and is turned into a StrongTypingException.
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.UpfrontRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRate' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.UpfrontRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of UpfrontCharge, stored and read independently of UpfrontRate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.UpfrontChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split into two literals joined with "&"; together they read
                    ' "...is DBNull." like the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontCharge' in table 'spUTFMatchingProcessEdit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.UpfrontChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Decimal read, applied to UpfrontRebate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.UpfrontRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Split literal again; the joined text matches the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRebate' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.UpfrontRebateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Decimal read, applied to BankCharges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.BankChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharges' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.BankChargesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Decimal read, applied to GSTAmount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.GSTAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmount' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.GSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Decimal read, applied to CpgUpFrAmt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.CpgUpFrAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The literal joined after "DBNull." adds no text, so the message has the same
                    ' form as the others.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgUpFrAmt' in table 'spUTFMatchingProcessEdit' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of this row class, with the same guarded Decimal read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.BaseCommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommAmt' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the indexer, so the column's type rules apply and an
                ' Unchanged row becomes Modified.
                Me(Me.tablespUTFMatchingProcessEdit.BaseCommAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
