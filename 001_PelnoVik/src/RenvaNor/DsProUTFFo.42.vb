Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits System.Data.DataSet
        
        Partial Public Class FoUTFPositionTrnRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' No getter in this class or the history class checks for DBNull. When a column holds
            ''' DBNull, CType to String throws InvalidCastException instead of returning Nothing or
            ''' an empty string. Test IsNull with the column before reading any field that may be
            ''' unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUTFGroupID() As String
                Get
                    ' The lookup passes the column object, not its name, so no name search runs. A
                    ' column object from another table throws ArgumentException.
                    Return CType(Me(Me.tableFoUTFPositionTrn.qUTFGroupIDColumn),String)
                End Get
                Set
                    ' A write outside BeginEdit is committed straight to the current version. It
                    ' raises the table's ColumnChanging and ColumnChanged events, and a handler
                    ' that throws aborts the write. A String longer than the column's MaxLength,
                    ' when one is set, throws ArgumentException.
                    Me(Me.tableFoUTFPositionTrn.qUTFGroupIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qOrderBreachID() As String
                Get
                    ' Outside an edit this reads the Current version. Between BeginEdit and
                    ' EndEdit it reads the Proposed version, so a value just written inside an
                    ' open edit is already visible here before EndEdit commits it.
                    Return CType(Me(Me.tableFoUTFPositionTrn.qOrderBreachIDColumn),String)
                End Get
                Set
                    ' If this column is part of a primary key or unique constraint and
                    ' EnforceConstraints is True on the data set, writing a value another row
                    ' already holds throws ConstraintException.
                    Me(Me.tableFoUTFPositionTrn.qOrderBreachIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Boolean has no null state. An unset column throws on read rather than reading as
            ''' False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExcludeCost() As Boolean
                Get
                    ' No accessor in this row reads ExcludeCost, so setting it changes no other
                    ' field here. It only has an effect where some caller reads this property.
                    Return CType(Me(Me.tableFoUTFPositionTrn.ExcludeCostColumn),Boolean)
                End Get
                Set
                    ' Under Option Strict Off a caller may pass a number or text. The conversion
                    ' runs before the setter body: 0 becomes False, 2 becomes True and the String
                    ' "True" becomes True, while a String such as "yes" throws
                    ' InvalidCastException.
                    Me(Me.tableFoUTFPositionTrn.ExcludeCostColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    ' After Remove, or after Delete followed by AcceptChanges, the row holds no
                    ' data, and this read throws RowNotInTableException instead of returning a
                    ' value.
                    Return CType(Me(Me.tableFoUTFPositionTrn.SettleGroupColumn),String)
                End Get
                Set
                    ' On a row that is marked Deleted but not yet accepted, a write here throws
                    ' DeletedRowInaccessibleException. The row can only be edited again after
                    ' RejectChanges restores it.
                    Me(Me.tableFoUTFPositionTrn.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short spans -32768 to 32767. Under Option Strict Off, passing an Integer such as
            ''' 40000 compiles but throws OverflowException when the argument is converted, before
            ''' the setter body runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSContributeType() As Short
                Get
                    ' Returns the number as stored. Nothing here maps it to a name or checks it
                    ' against a set of allowed codes, so any Short in range reads back unchanged.
                    Return CType(Me(Me.tableFoUTFPositionTrn.PRSContributeTypeColumn),Short)
                End Get
                Set
                    ' Under VB's default overflow checking, PRSContributeType + 1 on a row holding
                    ' 32767 gives the Integer 32768, because the literal 1 is Integer. Passing
                    ' that back here throws OverflowException when it is narrowed to Short.
                    Me(Me.tableFoUTFPositionTrn.PRSContributeTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Short range and overflow rule as PRSContributeType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SwitchType() As Short
                Get
                    ' SwitchType and PRSContributeType are independent columns. Writing one leaves
                    ' the other as it was, and no accessor checks one against the other.
                    Return CType(Me(Me.tableFoUTFPositionTrn.SwitchTypeColumn),Short)
                End Get
                Set
                    ' The first write to an Unchanged row sets RowState to Modified. Only
                    ' AcceptChanges or RejectChanges returns the row to Unchanged.
                    Me(Me.tableFoUTFPositionTrn.SwitchTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Held as Double, so a value like 0.1 is not stored exactly in binary. Compare results
            ''' with a tolerance, not with equality.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SwithcInPerc() As Double
                Get
                    ' A stored NaN reads back as NaN, and NaN = NaN is False in VB. An equality
                    ' test on this value can therefore fail even when two rows hold the same
                    ' stored value.
                    Return CType(Me(Me.tableFoUTFPositionTrn.SwithcInPercColumn),Double)
                End Get
                Set
                    ' Under Option Strict Off a String argument is parsed with the current
                    ' culture. The same text, such as "12.5", can convert to different numbers or
                    ' throw under different regional settings.
                    Me(Me.tableFoUTFPositionTrn.SwithcInPercColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptSendStatus() As String
                Get
                    ' A stored empty String reads back as "", which is not DBNull. IsNull on this
                    ' column returns False for it, so a test for an unset status has to check for
                    ' both.
                    Return CType(Me(Me.tableFoUTFPositionTrn.RptSendStatusColumn),String)
                End Get
                Set
                    ' A ColumnChanging handler can replace e.ProposedValue. The value stored here,
                    ' and read back later, may therefore differ from the one the caller passed.
                    Me(Me.tableFoUTFPositionTrn.RptSendStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type. Reading DBNull throws InvalidCastException. Assigning Nothing
            ''' stores the Date default value, DateTime.MinValue, not DBNull. To clear the field,
            ''' write DBNull.Value through the row indexer with this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInDate() As Date
                Get
                    ' Returns the stored Date together with its Kind. VB Date comparisons look
                    ' only at ticks, so a Utc value and a Local value with equal ticks compare
                    ' equal even though they name different instants.
                    Return CType(Me(Me.tableFoUTFPositionTrn.DealerKeyInDateColumn),Date)
                End Get
                Set
                    ' Between BeginEdit and EndEdit, writes here are held as proposed values, and
                    ' CancelEdit discards them all. Outside an edit, each write commits at once
                    ' and raises RowChanging and RowChanged for that single change.
                    Me(Me.tableFoUTFPositionTrn.DealerKeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInBy() As String
                Get
                    ' No accessor here fills DealerKeyInBy when DealerKeyInDate is written, or the
                    ' reverse. Each pairing of a date field with a by field is set separately by
                    ' the caller, and a non-empty name does not prove the matching date is set.
                    Return CType(Me(Me.tableFoUTFPositionTrn.DealerKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrn.DealerKeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Date rules as DealerKeyInDate. Nothing is stored as DateTime.MinValue, and
            ''' DBNull throws on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CancelDate() As Date
                Get
                    ' Assigning Nothing stores DateTime.MinValue, so a cleared cancel date can
                    ' read either as DBNull, which throws, or as MinValue. A test for "not
                    ' cancelled" has to allow for both.
                    Return CType(Me(Me.tableFoUTFPositionTrn.CancelDateColumn),Date)
                End Get
                Set
                    ' Under Option Strict Off a String argument is parsed with the current
                    ' culture, so day and month order in the text follows regional settings.
                    ' Passing a Date avoids that parsing step.
                    Me(Me.tableFoUTFPositionTrn.CancelDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CancelBy() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrn.CancelByColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrn.CancelByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Date rules as DealerKeyInDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate and DealerKeyInDate are separate columns. Reading one never falls
                    ' back to the other when it is unset.
                    Return CType(Me(Me.tableFoUTFPositionTrn.KeyInDateColumn),Date)
                End Get
                Set
                    ' The full time of day is stored along with the date part. Writing Now and
                    ' writing Today give different stored values, because Today carries a time of
                    ' 00:00.
                    Me(Me.tableFoUTFPositionTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrn.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrn.KeyInByColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qGroupEmailID() As String
                Get
                    ' Stored as plain text. No accessor here checks its format or ties it to
                    ' qUTFGroupID.
                    Return CType(Me(Me.tableFoUTFPositionTrn.qGroupEmailIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrn.qGroupEmailIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Date rules as DealerKeyInDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GroupDate() As Date
                Get
                    ' Date values keep their time part. Two GroupDate values on the same calendar
                    ' day compare unequal with = when their times differ, so compare their .Date
                    ' parts to match by day.
                    Return CType(Me(Me.tableFoUTFPositionTrn.GroupDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrn.GroupDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GroupBy() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrn.GroupByColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrn.GroupByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as free text. The shown code does no check against any fixed set of values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Mode() As String
                Get
                    ' String equality in VB follows the Option Compare setting of the file doing
                    ' the comparison, which is Binary by default. Under Binary, "Add" and "add"
                    ' read from here are different values.
                    Return CType(Me(Me.tableFoUTFPositionTrn.ModeColumn),String)
                End Get
                Set
                    ' A Nothing argument is handed straight to the indexer. This setter does not
                    ' replace it with an empty String or any other default.
                    Me(Me.tableFoUTFPositionTrn.ModeColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoUTFPositionTrnHstRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' This constructor is Friend, so code outside the assembly cannot call New. Rows come
            ''' from the table's NewRow, which hands in a DataRowBuilder bound to that table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the builder's table and sets Me.Table.
                ' The cast on the next line depends on it having run.
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder belongs to a table of another type.
                ' Caching the cast spares one cast on every property access.
                Me.tableFoUTFPositionTrnHst = CType(Me.Table,FoUTFPositionTrnHstDataTable)
            End Sub
            
            ''' <summary>
            ''' Same Date rules as the pending row. DBNull throws on read, and Nothing is stored as
            ''' DateTime.MinValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' HistoryDate is an ordinary stored column. Nothing in this row sets it when
                    ' another field changes, so it holds whatever the caller last wrote.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.HistoryDateColumn),Date)
                End Get
                Set
                    ' Each history row keeps its own values. Writing here does not touch any
                    ' FoUTFPositionTrnRow, because the two row classes read from different tables
                    ' and share no fields.
                    Me(Me.tableFoUTFPositionTrnHst.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same String rule as the pending row: DBNull throws InvalidCastException on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUTFTrnID() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qUTFTrnIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qUTFTrnIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUTFOrderID() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qUTFOrderIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qUTFOrderIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' Stored as text. No accessor maps the code to a meaning or checks it against
                    ' a list, so any String, including an empty one, is accepted.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qTrnCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode and qStockCode are independent text columns. Setting one leaves
                    ' the other unchanged, and neither is checked against the other.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qAgentCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCampaignCode() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qCampaignCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qCampaignCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qChargeCode() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qChargeCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qChargeCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDate, ValueDate, ExpSettleDate and SettleDate are separate columns. Nothing
            ''' here ties one to another or checks their order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' Returns the stored Date including any time part. To count calendar days, use
                    ' (SettleDate.Date - TradeDate.Date).Days: from 09:00 on one day to 08:00
                    ' three days later this gives 3, while TotalDays of the raw difference is
                    ' about 2.96 and Days of it is 2.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.TradeDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.ValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpSettleDate() As Date
                Get
                    ' Because assigning Nothing stores DateTime.MinValue, subtracting such a value
                    ' from a real date does not fail. It yields a span of hundreds of thousands of
                    ' days.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.ExpSettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.ExpSettleDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Date rules as HistoryDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.SettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.SettleDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleMethod() As String
                Get
                    ' Stored as free text. The code neither lists allowed settlement methods nor
                    ' validates the one given.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.SettleMethodColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.SettleMethodColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' Kept as String, so leading zeros survive: "00123" reads back as "00123",
                    ' where a numeric type would give 123.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qBankAccNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.qCPCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReconKey() As String
                Get
                    ' Compared as text and stored without trimming. "A1 " with a trailing space
                    ' and "A1" are different keys here.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.ReconKeyColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.ReconKeyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OrderCurr() As String
                Get
                    ' Held as text next to the Decimal amounts. No accessor converts OrderProceed
                    ' or any other amount using it.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.OrderCurrColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.OrderCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Amounts and unit counts in this row are Decimal, while TranPrice, OrderExRate,
            ''' UpfrontRate and ExchgRateSF are Double. In VB, Decimal times Double yields Double.
            ''' For example, TranUnit 1000.5 times TranPrice 1.2345 gives 1235.11725 as a Double,
            ''' which may carry binary rounding error. Convert with CDec before writing the result
            ''' into a Decimal column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OrderUnit() As Decimal
                Get
                    ' Decimal keeps its scale. A stored 1.50 reads back as 1.50 and prints with
                    ' two places, even though it equals 1.5.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.OrderUnitColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict Off a Double argument is narrowed to Decimal and keeps
                    ' at most 15 significant digits. For example, 0.1 + 0.2 is 0.30000000000000004
                    ' as a Double and is stored here as 0.3.
                    Me(Me.tableFoUTFPositionTrnHst.OrderUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps up to 28 to 29 significant digits exactly. Sums of Decimal columns
            ''' such as GrossProceed and TranCost stay exact. Overflow past about 7.9E28 throws
            ''' OverflowException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OrderProceed() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.OrderProceedColumn),Decimal)
                End Get
                Set
                    ' Multiplying two large Decimal amounts before assigning can overflow. 1E15
                    ' times 1E15 is 1E30, above the Decimal limit, and throws OverflowException
                    ' before this setter is ever called.
                    Me(Me.tableFoUTFPositionTrnHst.OrderProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double. Writing a Decimal here converts it and keeps only about 15 to 17 significant
            ''' digits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OrderExRate() As Double
                Get
                    ' A rate of 0 is stored and read without complaint. For such a row, dividing a
                    ' Decimal amount by CDec(OrderExRate) throws DivideByZeroException, while
                    ' dividing by the Double itself gives Infinity, and writing that into a
                    ' Decimal property then throws OverflowException.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.OrderExRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.OrderExRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double price. See OrderUnit for what happens when it is multiplied by Decimal units.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.TranPriceColumn),Double)
                End Get
                Set
                    ' Zero and negative prices are accepted. Nothing here checks TranPrice against
                    ' any range.
                    Me(Me.tableFoUTFPositionTrnHst.TranPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranUnit() As Decimal
                Get
                    ' Decimal division rounds at 28 to 29 digits. 10 / 3 with Decimal operands
                    ' gives 3.3333333333333333333333333333, and multiplying that back by 3 gives
                    ' 9.9999999999999999999999999999, not 10.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.TranUnitColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.TranUnitColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GrossProceed() As Decimal
                Get
                    ' Math.Round on a Decimal rounds half to even by default. Math.Round(2.345D,
                    ' 2) gives 2.34 and Math.Round(2.355D, 2) gives 2.36, while passing
                    ' MidpointRounding.AwayFromZero gives 2.35 and 2.36.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.GrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.GrossProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranCost() As Decimal
                Get
                    ' Subtracting TranCost from GrossProceed in Decimal is exact: 1000.10 minus
                    ' 0.30 gives 999.80. The same arithmetic done in Double may carry binary
                    ' error.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.TranCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.TranCostColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetProceed() As Decimal
                Get
                    ' No accessor recomputes NetProceed when GrossProceed or TranCost changes.
                    ' Each amount holds what was last written, so a derived amount goes stale
                    ' unless the caller rewrites it.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.NetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.NetProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.NetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.NetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double, unlike BaseCommRate, which is Decimal. A Decimal amount times UpfrontRate
            ''' comes out as Double and needs CDec before going into UpfrontCharge.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontRate() As Double
                Get
                    ' Converting the rate with CDec before multiplying keeps the product Decimal.
                    ' The rate itself, however, already carries whatever rounding the Double held.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.UpfrontRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.UpfrontRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontCharge() As Decimal
                Get
                    ' UpfrontCharge, CpgUpFrAmt and UpfrontRebate are separate Decimal columns.
                    ' None is derived from another here, so writing a rebate does not reduce the
                    ' charge read back.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.UpfrontChargeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.UpfrontChargeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontRebate() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.UpfrontRebateColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.UpfrontRebateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankCharges() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.BankChargesColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.BankChargesColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmount() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.GSTAmountColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.GSTAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal, so a product with other Decimal columns stays exact. For example,
            ''' BaseCommRate 0.015 times 20000.00 gives 300.00000 with no binary rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.BaseCommRateColumn),Decimal)
                End Get
                Set
                    ' Written as given. A rate of 1.5 and a rate of 0.015 are both accepted, and
                    ' this property does not say which scale is meant.
                    Me(Me.tableFoUTFPositionTrnHst.BaseCommRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    ' BaseCommAmt, CpgCommAmt and CommAdj are stored separately. No accessor sums
                    ' them into a total or recomputes one when another changes.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.BaseCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.BaseCommAmtColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.CpgCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.CpgCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal adjustment column. Nothing in this row enforces a sign, so negative values
            ''' are stored as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAdj() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.CommAdjColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.CommAdjColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SwitchFee() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.SwitchFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.SwitchFeeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransferFee() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.TransferFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.TransferFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double rate, same precision rule as OrderExRate. A product with a Decimal amount
            ''' yields Double until converted back with CDec.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' A Double rate close to 0 makes a converted amount huge. For example, 1000
                    ' divided by 1E-30 is 1E33 as a Double, and CDec of that throws
                    ' OverflowException because it exceeds about 7.9E28.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal. A value computed from a Double rate such as ExchgRateSF is converted on
            ''' assignment, and the setter takes the Decimal the caller passes without rounding it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.FCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.FCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same String rule as the other text columns: DBNull throws InvalidCastException on
            ''' read, and the value is written as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ThirdPartyRefId() As String
                Get
                    ' This setter runs no uniqueness check. Two rows can carry the same reference
                    ' unless a unique constraint is set on the column.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.ThirdPartyRefIdColumn),String)
                End Get
                Set
                    Me(Me.tableFoUTFPositionTrnHst.ThirdPartyRefIdColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EPFTransactionCode() As String
                Get
                    ' Separate from qTrnCode. No accessor here fills either one from the other.
                    Return CType(Me(Me.tableFoUTFPositionTrnHst.EPFTransactionCodeColumn),String)
                End Get
                Set
                    ' Like the other setters in both row classes, this one writes a single column.
                    ' It runs no checks of its own beyond what the DataRow indexer and the column
                    ' enforce.
                    Me(Me.tableFoUTFPositionTrnHst.EPFTransactionCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
