Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only code in this assembly can call this constructor. The DataRowBuilder comes from
            ''' the table's own row creation, and the new row stays detached until it is added to
            ''' the table's Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table from the builder, so it must run
                ' before Me.Table is read on the next line. Visual Basic also requires the base
                ' call to be the first statement.
                MyBase.New(rb)
                ' Casting once here lets every accessor use the typed column properties without
                ' repeating the cast. If the builder's table is not this typed table, CType throws
                ' InvalidCastException and no row is created.
                Me.tableSELDALIX_GenerateEODTransaction = CType(Me.Table,SELDALIX_GenerateEODTransactionDataTable)
            End Sub
            
            ''' <summary>
            ''' Getters without a Try, like this one, read the row's default version. On a Deleted
            ''' row they raise DeletedRowInaccessibleException. On DBNull they raise a plain
            ''' InvalidCastException that does not name the column. Under Just My Code,
            ''' DebuggerNonUserCode makes the debugger step over these accessors, so an exception
            ''' raised here shows at the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' During an edit opened with BeginEdit, the default version is Proposed. This
                    ' getter therefore returns a value assigned earlier in the same edit, even
                    ' before EndEdit runs. To read a row that is already Deleted, pass
                    ' DataRowVersion.Original to the row indexer instead of using this property.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qEventTrxIDColumn),String)
                End Get
                Set
                    ' Each assignment raises the table's ColumnChanging and ColumnChanged events
                    ' and marks an Unchanged row as Modified. Between BeginEdit and EndEdit the
                    ' value is held as the proposed version.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qTrnCode, like every String property here except Remarks and StockName, has no Try
            ''' around its read. A DBNull in this column therefore surfaces as a bare
            ''' InvalidCastException, not a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' The indexer is keyed by the DataColumn object cached on the typed table, not
                    ' by a column name, so no name lookup happens on each read. If that column
                    ' does not belong to this row's table, the indexer throws ArgumentException.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qTrnCodeColumn),String)
                End Get
                Set
                    ' Assigning to a Deleted row throws DeletedRowInaccessibleException. On a
                    ' Detached row the value is stored, but RowState stays Detached until the row
                    ' is added to the table's Rows.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Comparing these strings with the Visual Basic = operator under the default Option
            ''' Compare Binary is ordinal and case sensitive, so "ABC" = "abc" is False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' With Option Strict Off, CType to String goes through the runtime conversion
                    ' helper. For a column stored as String the boxed value comes back unchanged,
                    ' and only DBNull makes the cast fail.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qProductTypeColumn),String)
                End Get
                Set
                    ' If the schema marks this column ReadOnly, the assignment throws
                    ' ReadOnlyException. If the column has a MaxLength and the string is longer,
                    ' the row rejects it with ArgumentException.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Remarks may hold DBNull. Reading it then raises StrongTypingException, which names
            ''' the column and keeps the failed cast as InnerException. When DBNull is expected,
            ''' test IsNull on RemarksColumn before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' Only InvalidCastException is wrapped. A deleted-row error or any other
                    ' failure from the indexer passes through unchanged.
                    Try 
                        ' When the stored value is a String, the cast succeeds and the Catch never
                        ' runs, so the wrapping costs nothing on the normal path. Only a DBNull
                        ' read pays for the exception.
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The two string halves are joined at compile time, so the message shows
                        ' DBNull as one word. If the column or table is renamed in the schema, the
                        ' names in this text must be updated to match.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'SELDALIX_GenerateEODTransaction' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' This setter's parameter is String, so DBNull.Value passed here is first
                    ' converted to String at the call site, which throws InvalidCastException. To
                    ' clear Remarks, assign DBNull.Value through Me(RemarksColumn) instead.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The identifiers held in these String columns sort as text, not as numbers. In a
            ''' DataView sort on qVoucherID, "10" comes before "9" because the character 1 precedes
            ''' 9.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    ' DataTable.Select and DataView row filters on this column compare strings
                    ' using the table's CaseSensitive setting. That setting is independent of how
                    ' Visual Basic compares the value returned here.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qVoucherIDColumn),String)
                End Get
                Set
                    ' A ColumnChanging handler sees the new value in e.ProposedValue and may
                    ' replace it before it is stored. An exception thrown from that handler
                    ' propagates out of this setter, and the assignment does not take effect.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If a unique constraint or primary key in the schema covers this column, setting a
            ''' duplicate value on an attached row outside an edit throws ConstraintException while
            ''' EnforceConstraints is True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    ' Every accessor reads through the table field set in the constructor, not
                    ' through the row's membership in Rows. The getter therefore also works on a
                    ' row created but not yet added to the table.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MasterBuyIDColumn),String)
                End Get
                Set
                    ' Inside BeginEdit and EndEdit, constraint checks wait until EndEdit. Several
                    ' related columns can then be changed together and validated once, instead of
                    ' failing on an intermediate state.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short holds -32768 to 32767. With Option Strict Off, an Integer argument converts
            ''' implicitly at the call site. A value outside that range throws OverflowException
            ''' before the row is touched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' The column's storage type is Int16, so this cast unboxes without converting.
                    ' Assigning the result to an Integer variable widens without loss.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qTranMethodColumn),Short)
                End Get
                Set
                    ' Visual Basic arithmetic widens Short when an Integer operand is involved:
                    ' qTranMethod + 1 is an Integer. Writing that sum back relies on the silent
                    ' narrowing that Option Strict Off allows.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' None of these properties trims, validates or looks up the values it handles.
            ''' Whatever a setter receives is stored, subject only to the column's own schema rules
            ''' and any handlers on the table's events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date values carry a time of day, so comparing two of these dates also compares the
            ''' time. For example, 09:00 and 17:00 on the same day are unequal. DBNull in this
            ''' column raises InvalidCastException from the CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' To compare only the calendar day of two of these values, compare their .Date
                    ' parts, which drop the time of day before the comparison.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TradeDateColumn),Date)
                End Get
                Set
                    ' Date is a value type with no null. Assigning Nothing here stores
                    ' Date.MinValue, at midnight, rather than DBNull, and IsNull on this column
                    ' then returns False.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TradeDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' Subtracting ValueDate - TradeDate yields a TimeSpan. From day 1 at 18:00 to
                    ' day 3 at 09:00 is 39 hours, so .Days is 1 while .TotalDays is 1.625.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    ' The < operator and Date.Compare order these values by ticks and ignore the
                    ' Kind property. A Utc value and a Local value with the same ticks therefore
                    ' compare equal.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PayDateColumn),Date)
                End Get
                Set
                    ' A value taken from DateTime.Now keeps its time of day. Store Date.Today, or
                    ' the value's .Date, when the column is meant to hold a whole day, so later
                    ' equality checks against day values can match.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PayDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' Date is copied out by value, so calling MaturityDate.AddMonths(1) on its own
                    ' changes nothing in the row. Assign the result back through the setter.
                    ' AddMonths clamps to the month's end, so day 31 plus one month into a 30-day
                    ' month gives day 30.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    ' ToString on this value without arguments formats with the current culture,
                    ' so the same date can print with day and month in either order. Pass a format
                    ' string and CultureInfo.InvariantCulture where the text must stay stable.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.AccDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RevDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.RevDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' DBNull and an empty string are different stored values in this column.
                    ' IsNull on qCPCodeColumn is True only for DBNull, and an empty string reads
                    ' back through this getter without an exception.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Prices, yields and the exchange rate are Double, which is binary floating point. The
            ''' value 0.1 is held as about 0.1000000000000000055. In Visual Basic, multiplying a
            ''' Double by a Decimal amount converts the Decimal to Double. Round or convert with
            ''' CDec before storing such a product in one of the Decimal columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' Compare two of these Double values with a tolerance, as in Math.Abs(a - b) <
                    ' 1e-9. Values that print alike may still differ in the last binary digit.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranPriceColumn),Double)
                End Get
                Set
                    ' Double.NaN and the infinities are stored like any other Double. A NaN
                    ' compares unequal to everything, itself included, so it makes any equality or
                    ' range test on this column False.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    ' Converting this Double with CDec keeps at most 15 significant digits:
                    ' CDec(1234567.891234567) gives 1234567.89123457. A Double outside Decimal's
                    ' range makes CDec throw OverflowException.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.fTranRefPriceColumn),Double)
                End Get
                Set
                    ' A Decimal passed to this Double property converts implicitly at the call
                    ' site, because Decimal widens to Double even under Option Strict On. Digits
                    ' beyond Double's precision are lost without any warning.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.fTranRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    ' Reading this value into a Single narrows silently under Option Strict Off
                    ' and keeps only about 7 significant digits. For example, 101.123456789
                    ' becomes about 101.12346.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.WSPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    ' Dividing Doubles by zero does not throw: 1.0 / 0 gives Infinity and 0.0 / 0
                    ' gives NaN. A computed value stored here may therefore be non-finite;
                    ' Double.IsNaN and Double.IsInfinity detect it.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.WSYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Money amounts in this and the following Decimal columns are held in base ten with 28
            ''' to 29 significant digits. Here 0.1 + 0.2 equals exactly 0.3, which it does not as
            ''' Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' Decimal arithmetic on this value throws OverflowException past about 7.9 ×
                    ' 10^28. It never wraps around or turns into an infinity.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.WSProfitColumn),Decimal)
                End Get
                Set
                    ' A Decimal keeps its scale: 1.50D and 1.5D compare equal, yet ToString prints
                    ' 1.50 and 1.5 respectively.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.WSProfitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    ' Math.Round on a Decimal rounds halves to even by default. Math.Round(2.345D,
                    ' 2) is 2.34 and Math.Round(2.355D, 2) is 2.36; pass
                    ' MidpointRounding.AwayFromZero to get 2.35 from 2.345.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.WSSettledValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.WSSettledValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    ' The getter returns the text without trimming or changing its case. Code
                    ' comparing it against fixed values must normalise both sides itself.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' Held as a String, the value keeps any leading zeros. Converting it to a
                    ' number would turn 00123 into 123, and converting back would not restore
                    ' them.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' qStockCode and StockName are separate columns. Setting one through its
                    ' property never updates the other.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like Remarks, StockName may hold DBNull. Reading it then raises
            ''' StrongTypingException naming this column, so check IsNull on StockNameColumn first
            ''' when the value may be missing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODTransaction' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with Remarks, this String setter cannot carry DBNull. Assigning
                    ' DBNull.Value through Me(StockNameColumn) is what makes IsNull on that column
                    ' return True.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' With Option Strict Off, a String argument converts to Double at the call site using
            ''' the current culture. On machines with different number formats, "1.5" and "1,5" can
            ''' therefore give different rates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' In Double, 0.1 * 3 is 0.30000000000000004. CDec of that product gives 0.3,
                    ' because the conversion keeps only 15 significant digits, which discards the
                    ' stray tail before a Decimal column stores it.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn),Double)
                End Get
                Set
                    ' Zero is accepted here like any other rate. A later division of a Double
                    ' amount by it yields Infinity rather than an exception, so a zero rate can
                    ' travel unnoticed into results.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    ' Double.ToString formats with the current culture, so 4.25 prints as 4,25
                    ' where the comma is the decimal separator. Use CultureInfo.InvariantCulture
                    ' when writing the value to files or messages parsed elsewhere.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Decimal division keeps up to 28 decimal places. 1D / 3D gives
                    ' 0.3333333333333333333333333333, and multiplying that by 3D gives
                    ' 0.9999999999999999999999999999, not 1.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    ' DataTable.Compute with a Sum over this column returns Object, and it returns
                    ' DBNull when no row matches the filter. Test for DBNull before converting the
                    ' result with CType.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    ' CInt on a Decimal rounds halves to even, so CInt(2.5D) is 2 and CInt(3.5D)
                    ' is 4. Use Fix or Math.Truncate to drop the fraction instead.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    ' Decimal equality ignores scale, so 0D = 0.00D is True. A zero test on this
                    ' value works however many decimal places the amount was computed with.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    ' Decimal has no NaN or infinity, so every value read here is finite. Dividing
                    ' one by 0D throws DivideByZeroException instead of producing a special value.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    ' For negative amounts, Math.Floor and Decimal.Truncate differ:
                    ' Math.Floor(-2.5D) is -3, while Decimal.Truncate(-2.5D) is -2.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    ' Sums of Decimal properties, such as BrokerageFee + ClearingFee + StampDuty,
                    ' stay Decimal and exact. Adding a Double property such as TranPrice to the
                    ' expression turns the whole result into Double.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VAT() As Decimal
                Get
                    ' Decimal multiplication adds the operands' scales: 10.25D * 0.07D gives
                    ' 0.7175, with four decimal places. Round explicitly before storing a figure
                    ' meant to carry two.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VATF() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesTax() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn),Decimal)
                End Get
                Set
                    ' Outside an edit, each assignment on an attached row raises RowChanging and
                    ' RowChanged as well as the column events. Setting many columns between
                    ' BeginEdit and EndEdit raises the row events once, at EndEdit.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
