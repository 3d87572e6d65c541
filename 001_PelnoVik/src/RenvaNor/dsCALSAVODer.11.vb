Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVODer
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDerAttributeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed row classes of the dsCALSAVODer DataSet give named, typed access to single
            ''' rows of four tables: attribute, underlying, coupon event and event rows. A row is
            ''' made from a DataRowBuilder, runs the base DataRow constructor, then casts its
            ''' Me.Table once and keeps that typed table in a private field. Each property hands the
            ''' matching column object from that cached table to the DataRow indexer and converts
            ''' the result with CType, so every value lives in the table's storage and no row object
            ''' holds its own copy. Reads and writes therefore follow the table's row-state, event,
            ''' constraint and DBNull rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Rows of this class are created only through the owning table's row builder,
                ' which is why the constructor is Friend. The base constructor must run first: it
                ' attaches the row to its table, and Me.Table has no value before that.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder comes from a table of any
                ' other type. So an aaDerAttributeCalsavoRow can only live in an
                ' aaDerAttributeCalsavoDataTable.
                Me.tableaaDerAttributeCalsavo = CType(Me.Table,aaDerAttributeCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' AttributeCode, Attribute and Description are three separate string columns. None of
            ''' these setters fills in or derives one from another, so each must be written on its
            ''' own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AttributeCode() As String
                Get
                    ' Reads the current value through the row indexer. A column holding DBNull
                    ' makes the String conversion throw InvalidCastException, so code that may
                    ' meet a missing value tests DataRow.IsNull first. Reading any column of a
                    ' Deleted row throws DeletedRowInaccessibleException.
                    Return CType(Me(Me.tableaaDerAttributeCalsavo.AttributeCodeColumn),String)
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. Outside BeginEdit, it also moves an Unchanged row to
                    ' Modified at once. If the value breaks the column's type, AllowDBNull,
                    ' MaxLength or a constraint, the indexer throws and the stored value stays as
                    ' it was.
                    Me(Me.tableaaDerAttributeCalsavo.AttributeCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The indexer is keyed by a DataColumn object, not by a name. Passing a column that
            ''' belongs to any other table makes the indexer throw ArgumentException, which is why
            ''' every property takes its column from the cached table of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Attribute() As String
                Get
                    ' The getter returns the Default version. That is the Proposed value while the
                    ' row is between BeginEdit and EndEdit, and the Current value otherwise.
                    Return CType(Me(Me.tableaaDerAttributeCalsavo.AttributeColumn),String)
                End Get
                Set
                    ' Inside BeginEdit this write only sets the Proposed value. CancelEdit throws
                    ' it away, and EndEdit makes it Current.
                    Me(Me.tableaaDerAttributeCalsavo.AttributeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The row object caches no value. Each read goes back to the table, so it also sees
            ''' writes made through the untyped indexer or by column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' If the column ever held a non-string value, CType would turn it into text
                    ' under VB conversion rules. For example, a stored 12 would read back as "12".
                    Return CType(Me(Me.tableaaDerAttributeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    ' The string is stored exactly as given. This setter trims no spaces and
                    ' changes no case.
                    Me(Me.tableaaDerAttributeCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDerAttributeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    ' An exception thrown from a ColumnChanging handler on the table stops the
                    ' write before the value is stored.
                    Me(Me.tableaaDerAttributeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Same DBNull rule as the string columns: a row with no key-in date throws on
                    ' this read rather than returning a default Date.
                    Return CType(Me(Me.tableaaDerAttributeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' The full Date is passed on, time of day included. The setter does not cut it
                    ' down to a calendar day.
                    Me(Me.tableaaDerAttributeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDerUnderlyingCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Each row describes one underlying instrument of a product. It has price, barrier and
            ''' rounding fields plus the audit pair KeyInBy and KeyInDate. Every property reads and
            ''' writes one column through the cached typed table, with the same null and validation
            ''' rules as the attribute row.
            ''' </summary>
            Private tableaaDerUnderlyingCalsavo As aaDerUnderlyingCalsavoDataTable
            
            ''' <summary>
            ''' Besides caching the table, the constructor writes no column. Every field starts with
            ''' whatever the table gives a new row, which is the column's DefaultValue or DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The base constructor must run before this line, because Me.Table is set there.
                ' The cast fails for a builder from any table type other than
                ' aaDerUnderlyingCalsavoDataTable.
                Me.tableaaDerUnderlyingCalsavo = CType(Me.Table,aaDerUnderlyingCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qStockCode also appears in the coupon and event rows. Each row type reads its own
            ''' column, and nothing in these row classes links the values across tables, so changing
            ''' a code means writing each table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Throws if the column holds DBNull. Use DataRow.IsNull to test for a missing
                    ' code before reading.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.qStockCodeColumn),String)
                End Get
                Set
                    ' If a unique constraint or primary key covers this column, a value already
                    ' used by another row throws ConstraintException while the DataSet enforces
                    ' constraints. Inside BeginEdit, that check waits until EndEdit.
                    Me(Me.tableaaDerUnderlyingCalsavo.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUnderlyingCode() As String
                Get
                    ' This typed getter cannot pass a DataRowVersion. To see the last value of a
                    ' Deleted row, use the untyped indexer with DataRowVersion.Original.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.qUnderlyingCodeColumn),String)
                End Get
                Set
                    ' A write on a Deleted row throws DeletedRowInaccessibleException as well, so
                    ' a row must be changed before it is deleted, not after.
                    Me(Me.tableaaDerUnderlyingCalsavo.qUnderlyingCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnderlyingName and UnderlyingOthCode are free text columns. No lookup from
            ''' qUnderlyingCode fills them in here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnderlyingName() As String
                Get
                    ' Each call does one indexer lookup and one CType conversion. A caller that
                    ' reads the same field many times in a loop can keep the result in a local.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingNameColumn),String)
                End Get
                Set
                    ' When MaxLength is set on the column, it counts characters. With MaxLength
                    ' 10, an 11-character name throws ArgumentException and the old name stays.
                    Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnderlyingOthCode() As String
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingOthCodeColumn),String)
                End Get
                Set
                    ' A row that is still Detached, made by NewRow and not yet added, accepts this
                    ' write and stays Detached. Its state changes only when Rows.Add attaches it
                    ' to the table.
                    Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingOthCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnderlyingCurrency is stored as plain text. This row neither checks it against a
            ''' list nor converts any price when it changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnderlyingCurrency() As String
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingCurrencyColumn),String)
                End Get
                Set
                    ' Outside BeginEdit, the write also raises RowChanging and RowChanged with the
                    ' Change action after the column events.
                    Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SpotPrice() As Double
                Get
                    ' Under Option Strict Off, CType converts a boxed value of another numeric
                    ' type to Double instead of failing. DBNull still throws InvalidCastException.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.SpotPriceColumn),Double)
                End Get
                Set
                    ' A Double such as NaN or infinity reaches the table as is. This setter checks
                    ' no range, so any limit depends on the column or on event handlers.
                    Me(Me.tableaaDerUnderlyingCalsavo.SpotPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iContractMultiple() As Integer
                Get
                    ' If the column ever stores a non-integral value, VB's CType to Integer rounds
                    ' half to even. For example, 2.5 becomes 2 and 3.5 becomes 4. Nothing is
                    ' truncated toward zero.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.iContractMultipleColumn),Integer)
                End Get
                Set
                    ' The assigned Integer is converted to the column's DataType by the table. A
                    ' value that type cannot hold makes the indexer throw, and the old value
                    ' stays.
                    Me(Me.tableaaDerUnderlyingCalsavo.iContractMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iContractRndOption and iContractRndDecimal are plain Integers here. This row applies
            ''' no rounding with them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iContractRndOption() As Integer
                Get
                    ' If the column held text, CType under Option Strict Off would parse it. "3"
                    ' reads as 3, while text that is not a number throws InvalidCastException.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.iContractRndOptionColumn),Integer)
                End Get
                Set
                    ' The Integer type limits values to -2147483648 through 2147483647. A wider
                    ' number must be converted before it can be assigned.
                    Me(Me.tableaaDerUnderlyingCalsavo.iContractRndOptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iContractRndDecimal() As Integer
                Get
                    ' A stored Long beyond the Integer range makes this CType throw
                    ' OverflowException rather than wrap around.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.iContractRndDecimalColumn),Integer)
                End Get
                Set
                    ' A negative number is accepted like any other Integer. No sign check happens
                    ' in this setter.
                    Me(Me.tableaaDerUnderlyingCalsavo.iContractRndDecimalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GearingRatio() As Integer
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.GearingRatioColumn),Integer)
                End Get
                Set
                    ' A caller holding a fractional ratio must convert it first. VB conversion to
                    ' Integer would turn 2.5 into 2 before this setter sees it.
                    Me(Me.tableaaDerUnderlyingCalsavo.GearingRatioColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CallableFlag() As Integer
                Get
                    ' Read as a plain Integer, not a Boolean. Any nonzero value stored by the
                    ' service reaches callers unchanged.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.CallableFlagColumn),Integer)
                End Get
                Set
                    ' Values are stored as passed, so 1, -1 and 2 stay distinct in the column.
                    ' Nothing in this setter folds them into a single flag value.
                    Me(Me.tableaaDerUnderlyingCalsavo.CallableFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KOSettLag() As Integer
                Get
                    ' The number is returned as stored. The row applies no unit conversion to it.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KOSettLagColumn),Integer)
                End Get
                Set
                    ' A ColumnChanging handler may replace the proposed value, so a read right
                    ' after this write can return something other than what was assigned.
                    Me(Me.tableaaDerUnderlyingCalsavo.KOSettLagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KORebatePerc() As Double
                Get
                    ' Returns the stored number as is. This row does not scale or range-check it.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KORebatePercColumn),Double)
                End Get
                Set
                    ' Double keeps binary fractions, so a value written as 0.1 + 0.2 reads back as
                    ' 0.30000000000000004. Compare such values with a tolerance.
                    Me(Me.tableaaDerUnderlyingCalsavo.KORebatePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KOObservation() As String
                Get
                    ' KOObservation and KIObservation are free strings in this row. No check here
                    ' limits them to a fixed set of values.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KOObservationColumn),String)
                End Get
                Set
                    ' DataTable.CaseSensitive decides how constraints and Select compare this
                    ' text. The setter itself stores whatever case it receives.
                    Me(Me.tableaaDerUnderlyingCalsavo.KOObservationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KIObservation() As String
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KIObservationColumn),String)
                End Get
                Set
                    ' Trailing spaces are kept as given, which matters when this text is later
                    ' compared or covered by a constraint.
                    Me(Me.tableaaDerUnderlyingCalsavo.KIObservationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixedStrikePrice() As Boolean
                Get
                    ' These Boolean flags are separate columns from the price fields below.
                    ' Setting one does not change any price or percentage column, since each
                    ' property writes only its own column.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedStrikePriceColumn),Boolean)
                End Get
                Set
                    Me(Me.tableaaDerUnderlyingCalsavo.FixedStrikePriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixedCallStrikePrice() As Boolean
                Get
                    ' If the column held a number instead of a Boolean, CType under Option Strict
                    ' Off would map 0 to False and any other value to True.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedCallStrikePriceColumn),Boolean)
                End Get
                Set
                    Me(Me.tableaaDerUnderlyingCalsavo.FixedCallStrikePriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixedKOPrice() As Boolean
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedKOPriceColumn),Boolean)
                End Get
                Set
                    ' The four Fixed flags are independent columns. Setting FixedKOPrice leaves
                    ' FixedKIPrice, FixedStrikePrice and FixedCallStrikePrice as they were.
                    Me(Me.tableaaDerUnderlyingCalsavo.FixedKOPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixedKIPrice() As Boolean
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedKIPriceColumn),Boolean)
                End Get
                Set
                    Me(Me.tableaaDerUnderlyingCalsavo.FixedKIPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FStrikePricePerc() As Double
                Get
                    ' Each percentage and its matching absolute price are separate columns.
                    ' Neither property recomputes the other, so writing one leaves its partner as
                    ' it was.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FStrikePricePercColumn),Double)
                End Get
                Set
                    ' For example, with FStrikePricePerc 100 and FStrikePrice 50, setting
                    ' FStrikePricePerc to 90 leaves FStrikePrice at 50 until code writes it too.
                    Me(Me.tableaaDerUnderlyingCalsavo.FStrikePricePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FStrikePrice() As Double
                Get
                    ' If the column's DataType were Single, widening here would show float noise.
                    ' For example, 0.1 stored as Single reads back as 0.100000001490116.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FStrikePriceColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerUnderlyingCalsavo.FStrikePriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCallStrikePricePerc() As Double
                Get
                    ' The value comes from this column alone. If it holds DBNull, the getter does
                    ' not fall back to FCallStrikePrice or any other column.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePricePercColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePricePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCallStrikePrice() As Double
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePriceColumn),Double)
                End Get
                Set
                    ' On a row that is Added rather than Unchanged, this write changes the value
                    ' but the RowState stays Added.
                    Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FKOPricePerc() As Double
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKOPricePercColumn),Double)
                End Get
                Set
                    ' Until AcceptChanges runs, RejectChanges on the row brings back the value
                    ' from before this write. After AcceptChanges, the new value becomes the
                    ' Original version too.
                    Me(Me.tableaaDerUnderlyingCalsavo.FKOPricePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FKOPrice() As Double
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKOPriceColumn),Double)
                End Get
                Set
                    ' DataTable supports concurrent reads only. Writes like this one from several
                    ' threads at once need a lock held outside the row.
                    Me(Me.tableaaDerUnderlyingCalsavo.FKOPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FKIPricePerc() As Double
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKIPricePercColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerUnderlyingCalsavo.FKIPricePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FKIPrice() As Double
                Get
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKIPriceColumn),Double)
                End Get
                Set
                    ' An Unchanged row written here is then picked up by DataSet.GetChanges, which
                    ' selects rows by their RowState.
                    Me(Me.tableaaDerUnderlyingCalsavo.FKIPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy and KeyInDate repeat on every row type here. Each row type holds its
                    ' own copy, and writing one does not change the others.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KeyInByColumn),String)
                End Get
                Set
                    ' The name is stored as passed. The setter does not fill it in from the
                    ' current user or any other source.
                    Me(Me.tableaaDerUnderlyingCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Throws InvalidCastException on DBNull, like the other typed getters. A Date
                    ' cannot represent a missing value.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' KeyInDate is not stamped when other columns change. Callers must write it
                    ' through this setter themselves.
                    Me(Me.tableaaDerUnderlyingCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KOStepDownPerc has no matching absolute-price property in this row, unlike the F
            ''' percentage and price pairs above it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KOStepDownPerc() As Double
                Get
                    ' Read as a Double straight from the column, with no scaling applied here.
                    Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KOStepDownPercColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerUnderlyingCalsavo.KOStepDownPercColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDerCouponEventMngtCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' One coupon period of a product, keyed by qStockCode and PeriodNo, with its date
            ''' range, settlement date and rate. Reading and writing follow the same indexer rules
            ''' as the other typed rows.
            ''' </summary>
            Private tableaaDerCouponEventMngtCalsavo As aaDerCouponEventMngtCalsavoDataTable
            
            ''' <summary>
            ''' As in the other rows, the constructor only caches the table. PeriodNo, the dates and
            ''' the rate keep the defaults the table gives a new row until they are set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Needs the base constructor to have attached the row first. The cast fails unless
                ' the owning table is an aaDerCouponEventMngtCalsavoDataTable.
                Me.tableaaDerCouponEventMngtCalsavo = CType(Me.Table,aaDerCouponEventMngtCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.qStockCodeColumn),String)
                End Get
                Set
                    ' If qStockCode and PeriodNo form a primary key, making a second row with code
                    ' A and period 3 when one already exists throws ConstraintException while
                    ' constraints are enforced.
                    Me(Me.tableaaDerCouponEventMngtCalsavo.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PeriodNo() As Integer
                Get
                    ' Throws InvalidCastException if the column holds DBNull. Test with
                    ' DataRow.IsNull before reading a row that may lack a period number.
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.PeriodNoColumn),Integer)
                End Get
                Set
                    ' PeriodNo is taken as given. This setter does not check that periods start at
                    ' 1 or run without gaps.
                    Me(Me.tableaaDerCouponEventMngtCalsavo.PeriodNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StartDate() As Date
                Get
                    ' StartDate, EndDate and SettlementDate are independent columns. These setters
                    ' do not check their order against each other.
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.StartDateColumn),Date)
                End Get
                Set
                    ' Dates keep their time of day, so 1 March at 00:00 and 1 March at 09:30 are
                    ' different values when compared or matched by a constraint.
                    Me(Me.tableaaDerCouponEventMngtCalsavo.StartDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EndDate() As Date
                Get
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.EndDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerCouponEventMngtCalsavo.EndDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettlementDate() As Date
                Get
                    ' The column's DateTimeMode governs how the stored Kind is handled on read and
                    ' serialization. This getter does no time-zone conversion itself.
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.SettlementDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerCouponEventMngtCalsavo.SettlementDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CouponRate() As Double
                Get
                    ' CouponRate is returned exactly as stored, with no scaling or rounding in
                    ' this getter.
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.CouponRateColumn),Double)
                End Get
                Set
                    ' The rate is stored as passed. For example, 5.25 stays 5.25, and the setter
                    ' does not divide by 100 or round it to a number of places.
                    Me(Me.tableaaDerCouponEventMngtCalsavo.CouponRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        Partial Public Class aaDerEventMngtCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The event row has its own qStockCode, qUnderlyingCode and PeriodNo columns and adds
            ''' qEventID, TradingDays and the Fl price pairs. Its constructor caches the typed table
            ''' like the other rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The base constructor must run first so Me.Table is set. The cast throws for a
                ' builder from any table type other than aaDerEventMngtCalsavoDataTable.
                Me.tableaaDerEventMngtCalsavo = CType(Me.Table,aaDerEventMngtCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUnderlyingCode() As String
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.qUnderlyingCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.qUnderlyingCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEventID is a plain string column. This row does not create it, and any uniqueness
            ''' comes only from constraints on the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventID() As String
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.qEventIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.qEventIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PeriodNo here is the event row's own column. Nothing in these classes ties it to a
            ''' coupon row with the same number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PeriodNo() As Integer
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.PeriodNoColumn),Integer)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.PeriodNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StartDate() As Date
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.StartDateColumn),Date)
                End Get
                Set
                    ' Moving StartDate, EndDate and SettlementDate together takes three writes.
                    ' Wrapping them in BeginEdit and EndEdit raises the row events once instead of
                    ' three times.
                    Me(Me.tableaaDerEventMngtCalsavo.StartDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EndDate() As Date
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.EndDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.EndDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettlementDate is independent of EndDate. A period ending 31 March may have any
            ''' settlement date written here, earlier or later, without error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettlementDate() As Date
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.SettlementDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.SettlementDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradingDays() As Integer
                Get
                    ' Rounds half to even if the column stores a non-integral value. DBNull throws
                    ' instead of returning zero.
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.TradingDaysColumn),Integer)
                End Get
                Set
                    ' TradingDays is stored as passed. Nothing here derives it from StartDate and
                    ' EndDate, so the two can disagree.
                    Me(Me.tableaaDerEventMngtCalsavo.TradingDaysColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlStrikePricePerc() As Double
                Get
                    ' The Fl percentage and price pairs follow the same rule as the underlying
                    ' row: each is its own column, and setting one never updates its partner.
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlStrikePricePercColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.FlStrikePricePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlStrikePrice() As Double
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlStrikePriceColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.FlStrikePriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlCallStrikePricePerc() As Double
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePricePercColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePricePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlCallStrikePrice() As Double
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePriceColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Fl columns belong to the event table and are separate from the F columns of the
            ''' underlying table. Writing one never changes the other table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlKOPricePerc() As Double
                Get
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKOPricePercColumn),Double)
                End Get
                Set
                    ' Inside BeginEdit this value is only proposed, so
                    ' HasVersion(DataRowVersion.Proposed) stays True until EndEdit or CancelEdit.
                    Me(Me.tableaaDerEventMngtCalsavo.FlKOPricePercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlKOPrice() As Double
                Get
                    ' Like every getter here, this reads the Proposed value while the row is being
                    ' edited, so code inside BeginEdit sees its own uncommitted writes.
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKOPriceColumn),Double)
                End Get
                Set
                    ' A write fires the column change events and moves an Unchanged row to
                    ' Modified, just like every other setter here.
                    Me(Me.tableaaDerEventMngtCalsavo.FlKOPriceColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
