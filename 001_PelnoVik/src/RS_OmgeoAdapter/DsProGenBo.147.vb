Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexPositionTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is on. A failed conversion therefore shows up at the calling line.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' This rule holds for every getter in both classes. A null cell (DBNull)
                    ' cannot convert to String, so reading it throws InvalidCastException, and no
                    ' getter returns Nothing or a default. For an optional column, check it with
                    ' IsNull on this same column object before reading.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ParcelIDColumn),String)
                End Get
                Set
                    ' This rule holds for every setter in both classes. Writing through the
                    ' indexer raises the table's ColumnChanging and ColumnChanged events. Unless
                    ' BeginEdit is open, it ends the edit at once and moves an Unchanged row to
                    ' Modified. On a deleted row the write throws instead.
                    Me(Me.tableLorvoVexPositionTrn.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SellParcelID is a String column separate from ParcelID. Nothing in this row ties the
            ''' two, so any pair of values is stored as given, including two equal values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    ' Under Option Strict Off, CType from the Object cell goes through the runtime
                    ' conversion. If the cell held a number such as 42, this returns the text "42"
                    ' rather than failing.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SellParcelIDColumn),String)
                End Get
                Set
                    ' While BeginEdit is open, this value stays a proposed value until EndEdit.
                    ' CancelEdit throws it away and the cell shows what it held before the write.
                    Me(Me.tableLorvoVexPositionTrn.SellParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshRollOverFlag holds any Integer, not only 0 or 1. This property does not limit the
            ''' value, so code that reads it as a flag must decide for itself what other values
            ''' mean.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    ' A DBNull cell throws InvalidCastException here, as it does for strings.
                    ' Integer is a value type, so assigning Nothing stores 0, and this setter can
                    ' never write a null.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    ' With Option Strict Off, a caller can assign a Double or a String here. VB
                    ' converts it before the write using banker's rounding, so 2.5 stores 2 and
                    ' 3.5 stores 4. The text "x" throws InvalidCastException before the row is
                    ' touched.
                    Me(Me.tableLorvoVexPositionTrn.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortSellStatus is an Integer code with the same read and write rules as
            ''' CshRollOverFlag. This property gives no meaning to its values and checks none.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    ' The read uses the row's default version. During an open BeginEdit it returns
                    ' the proposed value just written, and otherwise the current value. On a
                    ' deleted row the read throws DeletedRowInaccessibleException.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ShortSellStatusColumn),Integer)
                End Get
                Set
                    ' Integer runs from -2147483648 to 2147483647. A Long or Double outside that
                    ' range throws OverflowException in the caller's implicit conversion, so the
                    ' cell keeps its old value.
                    Me(Me.tableLorvoVexPositionTrn.ShortSellStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qInvType is stored as text, so any ordering on it is text order. For example, "10"
            ''' sorts before "9" even when both look like numbers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    ' To see the value as of the last AcceptChanges, read Me(column,
                    ' DataRowVersion.Original) instead. On a newly added row there is no original
                    ' version yet, and that read throws VersionNotFoundException.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qInvTypeColumn),String)
                End Get
                Set
                    ' If the column sets a MaxLength, a longer string throws ArgumentException
                    ' here, and the cell keeps its old value.
                    Me(Me.tableLorvoVexPositionTrn.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BCC is a plain String column. This property checks neither its format nor its
            ''' length.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.BCCColumn),String)
                End Get
                Set
                    ' Writing the value the cell already holds still raises the change events.
                    ' Outside an edit, it still moves an Unchanged row to Modified.
                    Me(Me.tableLorvoVexPositionTrn.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because CshTrnAccruedValuation is an Integer, a valuation with a fractional part
            ''' cannot be stored. Under Option Strict Off, assigning 12.5 stores 12, and assigning
            ''' 13.5 stores 14.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    ' CshTrnAccruedValuation is Integer, so it follows the Integer rules: DBNull
                    ' throws on read, and Nothing writes 0.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    ' This write touches only this column. The Decimal amounts and Double rates on
                    ' the row keep their values.
                    Me(Me.tableLorvoVexPositionTrn.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelAveFlag is held as a String, unlike the Integer CshRollOverFlag. Comparing the
            ''' two flags therefore needs an explicit conversion on one side.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelAveFlag() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ParcelAveFlagColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ParcelAveFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ZeroRatePriceOK is another String flag. This property accepts any text, so any set
            ''' of allowed values has to be enforced by callers or by column constraints.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ZeroRatePriceOK() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ZeroRatePriceOKColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ZeroRatePriceOKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValMethod is a String column. Nothing here ties its value to the Double rates or
            ''' Decimal amounts stored on the same row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ValMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RecalcTran is a Short, the narrowest numeric column on this row. Arithmetic such as
            ''' RecalcTran + 1 is done in Integer, so the result is wider than the column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecalcTran() As Short
                Get
                    ' Short holds -32768 to 32767. The setter cannot go past that, but if the cell
                    ' holds a wider number outside this range, the conversion on read throws
                    ' OverflowException.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.RecalcTranColumn),Short)
                End Get
                Set
                    ' Under Option Strict Off, an Integer result converts on assignment. If the
                    ' cell holds 32767, RecalcTran = RecalcTran + 1 computes 32768 and throws
                    ' OverflowException at the conversion, so the cell stays 32767.
                    Me(Me.tableLorvoVexPositionTrn.RecalcTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double also holds NaN and the infinities. Dividing 1.0 by 0 gives PositiveInfinity,
            ''' and that value can be written here without error. Converting it to Decimal later
            ''' throws OverflowException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate() As Double
                Get
                    ' Rates are Double while the amounts beside them are Decimal, so mixing them
                    ' needs an explicit conversion. Double does not hold most decimal fractions
                    ' exactly: 0.1 + 0.2 gives 0.30000000000000004, and CDec of that gives 0.3,
                    ' because that conversion keeps at most 15 significant digits.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.UPFrCharRateColumn),Double)
                End Get
                Set
                    ' UPFrCharRate is stored apart from UPFrCharAmt and CpgUpFrAmt. Nothing on
                    ' this row keeps the rate and amounts consistent.
                    Me(Me.tableLorvoVexPositionTrn.UPFrCharRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UPFrCharAmt and CpgUpFrAmt are two separate Decimal amounts. Neither property
            ''' derives its value from the other or adjusts the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharAmt() As Decimal
                Get
                    ' The amount columns are Decimal, which keeps base-10 sums exact: 0.10 + 0.20
                    ' is exactly 0.30. Assigning Nothing stores 0, not a null.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.UPFrCharAmtColumn),Decimal)
                End Get
                Set
                    ' Decimal holds about 28 to 29 significant digits and reaches at most about
                    ' 7.9E28. A Double beyond that range throws OverflowException when it converts
                    ' on assignment.
                    Me(Me.tableLorvoVexPositionTrn.UPFrCharAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgUpFrAmt follows the same Decimal rules as UPFrCharAmt, and this property reads
            ''' and writes only its own column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If a caller computes an amount from BaseCommRate, it converts the rate first. For
            ''' example, CDec(0.015) * 1000D gives 15.000, and the result keeps the scale of three
            ''' decimal places.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.BaseCommRateColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.BaseCommRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If TotalComm has to equal BaseCommAmt plus CpgCommAmt, whoever writes either part
            ''' must also write TotalComm, because none of these three properties writes another.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    ' BaseCommAmt is a Decimal amount, stored apart from the Double BaseCommRate.
                    ' Setting one does not update the other.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.BaseCommAmtColumn),Decimal)
                End Get
                Set
                    ' Decimal keeps trailing zeros in its scale. 15.000D and 15D compare equal,
                    ' but ToString gives "15.000" for one and "15" for the other.
                    Me(Me.tableLorvoVexPositionTrn.BaseCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgCommAmt follows the same Decimal rules as BaseCommAmt, and this property reads
            ''' and writes only its own column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CpgCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.CpgCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ServiceFee is another stored Decimal. This property does not reject negative values
            ''' or zero.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ServiceFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ServiceFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ReleaseControl is a String column with the same read and write rules as the other
            ''' strings on this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReleaseControl() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ReleaseControlColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ReleaseControlColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HWM() As Double
                Get
                    ' HWM is Double, so like the rates it does not hold most decimal fractions
                    ' exactly.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.HWMColumn),Double)
                End Get
                Set
                    ' A NaN written here compares unequal to everything, itself included. For that
                    ' row, HWM = HWM evaluates to False, so equality checks on this column cannot
                    ' find NaN.
                    Me(Me.tableLorvoVexPositionTrn.HWMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAgentCode is a String column. This property only passes the value to and from the
            ''' indexer and checks nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.qAgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date carries a time of day as well as a day. Two values from the same day, one at
            ''' 10:30 and one at 14:00, are not equal, so compare .Date when only the day matters.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInDate() As Date
                Get
                    ' A DBNull cell throws on read. Date is a value type, so assigning Nothing
                    ' through this setter stores Date.MinValue (1/1/0001 00:00:00), which is a
                    ' real date and not a null. A null can only be written with DBNull.Value
                    ' through the row indexer.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.DealerKeyInDateColumn),Date)
                End Get
                Set
                    ' Under Option Strict Off, a String assigned here is parsed with the current
                    ' culture. The same text can give different days on machines with different
                    ' settings, and unparseable text throws InvalidCastException before the write.
                    Me(Me.tableLorvoVexPositionTrn.DealerKeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DealerKeyInBy is a String column separate from KeyInBy. Writing one leaves the other
            ''' as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.DealerKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.DealerKeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate and DealerKeyInDate are separate columns with the same Date rules.
                    ' Writing one leaves the other unchanged.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy is written independently of KeyInDate. Setting one does not stamp or clear
            ''' the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.KeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalComm() As Decimal
                Get
                    ' TotalComm is a separate stored Decimal. Nothing on this row computes it from
                    ' BaseCommAmt or CpgCommAmt, so it changes only when it is written directly.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TotalCommColumn),Decimal)
                End Get
                Set
                    ' The stored total changes only when this setter runs. A later write to
                    ' BaseCommAmt or CpgCommAmt leaves this value as it was.
                    Me(Me.tableLorvoVexPositionTrn.TotalCommColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexPositionMstHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' This constructor is Friend and takes a DataRowBuilder, which only a DataTable
            ''' supplies when it creates rows. Get new rows from the table's NewRow rather than with
            ''' New.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor has to run first because it ties the row to its table, and
                ' the next line reads Me.Table.
                MyBase.New(rb)
                ' Cast the row's table once so each property below skips a cast. The cast throws
                ' InvalidCastException if the builder belongs to a table of another type, so a row
                ' of this class only ever sits in a LorvoVexPositionMstHstDataTable.
                Me.tableLorvoVexPositionMstHst = CType(Me.Table,LorvoVexPositionMstHstDataTable)
            End Sub
            
            ''' <summary>
            ''' qMasterFlag is an Integer with the same conversion and null rules as CshRollOverFlag
            ''' on the transaction row. Doubles are rounded with banker's rounding when assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' Every accessor in this class reaches its column through
                    ' tableLorvoVexPositionMstHst, which only the constructor sets. Rows therefore
                    ' work only when they come from that table.
                    Me(Me.tableLorvoVexPositionMstHst.qMasterFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' HistoryDate follows the Date rules. A DBNull read throws, and Nothing writes
                    ' Date.MinValue.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is a String column. This property does not check it for uniqueness or
            ''' format.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qProductType is a String column read and written through the same indexer pattern as
            ''' qMasterID.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qProductTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' PurchaseDate, MarketValueDate and MaturityDate follow the same Date rules. A
                    ' missing date reads as an exception, never as Nothing.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueDate is separate from PurchaseDate and MaturityDate. Nothing here checks
            ''' their order, so a MaturityDate earlier than PurchaseDate is stored as given.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Subtracting two of these dates gives a TimeSpan. A maturity 90 days after purchase
            ''' gives (MaturityDate - PurchaseDate).Days = 90, and the value turns negative if the
            ''' dates are reversed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode is a String column. This property checks neither its length nor its
            ''' format.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode is a String column with the same rules as qFundCode.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID here reads this table's own column. Having the same name as
            ''' LorvoVexPositionTrnRow.ParcelID does not link the two rows, so values must be copied
            ''' across one column at a time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is a Decimal, so it keeps base-10 fractions exact. Nothing in this
            ''' class derives it from the other columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are separate Decimal columns. No property here converts one into
            ''' the other with ExchgRate.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostFC changes only when written directly. Updating ExchgRate or CostSC leaves it as
            ''' it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevCostFC is another independent Decimal, with the same read and write rules as
            ''' CostFC.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is a String column. This property accepts any text and checks it against no
            ''' set of values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.StatusColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue is a stored Decimal. Nothing in this class recomputes it from cost or
            ''' market value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue1Int is a Decimal like BookValue, so it holds fractional amounts too.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are separate stored Decimals. Writing one does not
            ''' update the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueFC changes only through this setter. ExchgRate is not applied to it here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC is independent of MarketValueFC. Both are stored as given, and
            ''' neither is checked against the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LastMarketValue is another stored Decimal. It is not updated when MarketValueSC or
            ''' MarketValueFC changes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.LastMarketValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is Double like the rates on the transaction row, while the cost
                    ' and value columns around it are Decimal. Convert explicitly when combining
                    ' them, keeping the 15-digit rounding of Double-to-Decimal in mind.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ExchgRateColumn),Double)
                End Get
                Set
                    ' Infinity or NaN can be written here without error, but any later CDec on the
                    ' value throws OverflowException.
                    Me(Me.tableLorvoVexPositionMstHst.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock is a Decimal amount, while its DR and CR companions below are
            ''' strings.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' DRGainsStock and CRGainsStock are strings, unlike UnrealisedGainsStock
                    ' beside them. Under Option Strict Off a string can still meet a number: "10"
                    ' + 5D converts the string and gives 15, and a non-numeric string throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DRGainsStockColumn),String)
                End Get
                Set
                    ' Under Option Strict Off, assigning a Decimal here stores its text in the
                    ' current culture. 1234.5D becomes "1234.5" where the decimal separator is a
                    ' period and "1234,5" where it is a comma.
                    Me(Me.tableLorvoVexPositionMstHst.DRGainsStockColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg is a Decimal amount. It is stored apart from DRGainsExchg and
            ''' CRGainsExchg, and no property keeps them consistent.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    ' DRGainsExchg and CRGainsExchg are also strings, beside the Decimal
                    ' UnrealisedGainsExchg. The same Option Strict Off conversions apply if they
                    ' are mixed with amounts.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DRGainsExchgColumn),String)
                End Get
                Set
                    ' The same culture rule applies when a number is assigned to this String
                    ' column: the stored text depends on the decimal separator in effect at the
                    ' time.
                    Me(Me.tableLorvoVexPositionMstHst.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TIncome is a stored Decimal. Nothing in this class computes it from other columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.TIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TRealisedGain and TRealisedGainFX are separate Decimal columns. Writing one leaves
            ''' the other unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.TRealisedGainColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.TRealisedGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TRealisedGainFX is a stored Decimal, and ExchgRate is not applied to it by this
            ''' property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TUnrealisedGainsStock is stored apart from UnrealisedGainsStock. Neither property
            ''' updates the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TUnrealisedGainsExchg is stored apart from UnrealisedGainsExchg. Neither property
            ''' updates the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is a stored Decimal. No property here derives it from the gain columns
            ''' above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ValGainsColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' CheckValReturn is Double, while ValGains and the other gain totals are
                    ' Decimal. Comparing the two needs a conversion, and equality can fail on the
                    ' last binary digit.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CheckValReturnColumn),Double)
                End Get
                Set
                    ' When this value is checked against a Decimal, compare with a tolerance. For
                    ' example, 0.1 + 0.2 as Double and CDbl(0.3D) differ by about 5.6E-17, so a
                    ' plain = test returns False.
                    Me(Me.tableLorvoVexPositionMstHst.CheckValReturnColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
