' Strongly typed accessors for one row of the LorvoVexPositionTrn table in the DsProGenBo data
' set, with each property mapped to one column through a column object held by the row's table.
' Every getter reads the cell through the DataRow indexer and converts it with CType to the
' property's type. Every setter writes the value back through the same indexer, so the column's
' own conversion, constraints and change events apply. No property computes, checks or links
' values across columns: amounts, account strings, prices, yields and dates are stored exactly as
' assigned. Reads use the default row version, which is the proposed value while an edit is open
' and the current value otherwise.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization


Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The attribute pair lets the debugger step over this accessor under Just My Code and
            ''' tags it as tool-generated. The getter has no DBNull test, so a cell holding DBNull
            ''' makes the CType conversion throw InvalidCastException instead of returning Nothing
            ''' or an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    ' The cell is found by its column object rather than by name, so no name
                    ' lookup happens. The DataRow indexer throws ArgumentException if that column
                    ' does not belong to this row's table, and throws
                    ' DeletedRowInaccessibleException once the row is deleted.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qVoucherIDColumn),String)
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. On an unchanged attached row it also moves RowState to
                    ' Modified. Values that break the column's constraints are rejected with an
                    ' exception, and no assignment happens.
                    Me(Me.tableLorvoVexPositionTrn.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored and returned as plain text. These accessors check no format or uniqueness, so
            ''' any rule about which values are valid has to be enforced outside this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    ' Like every getter in this class, this reads the Default version. Inside
                    ' BeginEdit it returns the value just assigned even before EndEdit commits it.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType narrows the stored object to a 16-bit integer. A stored 3 reads back as 3, but
            ''' a wider value outside -32768 to 32767, such as 40000, throws OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qTranMethodColumn),Short)
                End Get
                Set
                    ' The Short is boxed and passed to the column, which converts it to the
                    ' column's data type. No set of allowed codes is checked here, so any Short is
                    ' accepted.
                    Me(Me.tableLorvoVexPositionTrn.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string is an ordinary value here. It is stored and returned unchanged,
            ''' while DBNull in the cell still makes the read throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The text is kept verbatim, with no trimming or case folding. A value with a leading
            ''' space and the same value without it are therefore different strings for any later
            ''' comparison or lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VB Date is System.DateTime, and the getter returns it with any time-of-day part
            ''' intact. A comparison against a date-only value should use the Date property of the
            ''' result, or an afternoon time will not match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TradeDateColumn),Date)
                End Get
                Set
                    ' Nothing here orders this date against ValueDate, PayDate, MaturityDate or
                    ' the other date columns. A value date earlier than the trade date is accepted
                    ' without complaint.
                    Me(Me.tableLorvoVexPositionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DateTime has no null state, so an empty cell cannot be returned as a value. The
            ''' CType conversion throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because DateTime is a structure, assigning Nothing to this property in VB passes
            ''' DateTime.MinValue. That value is stored as a real date rather than clearing the
            ''' cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DateTime pattern as the other date columns. No check against TradeDate or
            ''' ValueDate exists, so a maturity before the trade is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Independent DateTime storage. Changing TradeDate or ValueDate never updates this
            ''' column, so callers that derive it must assign it themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written like the other date columns. An open edit is visible through the
            ''' getter before EndEdit, and CancelEdit restores the earlier value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.RevDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.RevDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Free text with no lookup or validation in this class. Any mapping from this string
            ''' to a category happens in the code that reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as given. The DBNull rule of the text getters applies, so code that may see
            ''' an empty cell should check the cell for DBNull before reading this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double is binary floating point: 0.1 plus 0.2 gives 0.30000000000000004, not 0.3.
            ''' Prices read from this column should be compared with a tolerance rather than with an
            ''' equals test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A separate Double column from TranPrice. Setting one never changes the other, so
            ''' both must be assigned when both are meant to move.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Held as Double and returned without rounding. Any fixed number of decimal places is
            ''' applied only when the value is formatted or converted elsewhere.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The yield is held as Double and the accessor does no scaling. Whatever convention
            ''' callers write, such as 5 or 0.05 for five percent, comes back unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.WSYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal is exact in base ten, so 0.1 plus 0.2 equals 0.3 here, unlike in the Double
            ''' price and yield columns. Under Option Strict On, mixing the two types needs an
            ''' explicit conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.WSProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain Decimal storage. The setter does not round to any currency precision, so a
            ''' value like 100.005 is kept with all its digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSSettledValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.WSSettledValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The currency is kept as text beside the amounts, but nothing here converts or checks
            ''' amounts against it. Changing it leaves every Decimal column exactly as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned exactly as stored, with no masking or formatting. Leading zeros in the text
            ''' are preserved because the column is read as String, not as a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column with the same rules as the others: DBNull throws on read, and an empty
            ''' string is returned as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored and returned verbatim. Matching it against other data is case-sensitive under
            ''' default string equality, so codes differing only in case count as different values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text stored as given. This setter enforces no length limit of its own, so a
            ''' MaxLength set on the column is the only limit, and it throws when exceeded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ContractNoteColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal times Double yields Double in VB. Under Option Strict On, storing this rate
            ''' multiplied by a Decimal amount back into a Decimal column needs an explicit CDec,
            ''' for example CDec(rate) * amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Another Double yield, kept independent of WSYTM, SellYTM and AmortYTM. Assigning one
            ''' yield column never copies into the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double storage with no link to TranYTM. A sell yield of 4.25 is stored and returned
            ''' as 4.25 exactly as given, subject only to binary floating-point representation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SellYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.SellYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as Double like the other yields. Any calculation that uses it runs outside
            ''' this row, which only keeps the number assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exact Decimal. A face value of 100 multiplied by a unit count in Decimal keeps full
            ''' precision, with up to 28 to 29 significant digits before overflow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Assignment replaces the stored value and adds nothing from earlier rows. Any total
            ''' across rows must be computed by callers before it is written here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CummFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal unit count with no sign or range check. A negative count is stored as
            ''' readily as a positive one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.BaseMasterUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Separate Decimal column. It is not computed from UnitFaceValue or CummFV here, so
            ''' all three keep whatever each was last set to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain Decimal storage. This class has no conversion between CostSC and CostFC
            ''' through ExchgRateSF, so updating one leaves the other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read back exactly as set. With CostSC holding 1000 and ExchgRateSF at 4, this column
            ''' still returns its own last assigned value rather than a derived 250 or 4000.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Replaces rather than accumulates on assignment, like CummFV. Callers are responsible
            ''' for any running figure they keep in it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column read through CType to String. A non-string object stored in the cell is
            ''' converted by VB's rules rather than rejected, but DBNull still throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettMode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SettModeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.SettModeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' These amount columns are independent. Setting SCGrossProceed to 1000 and
            ''' BrokerageFee to 10 leaves SCTranNetProceed at whatever it was last assigned, not
            ''' 990.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal stored as given. No relation to SCGrossProceed or the fee columns is checked
            ''' or maintained by this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SCTranNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same exact Decimal storage. Negative amounts are accepted, because neither the
            ''' getter nor the setter tests the sign.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SCNetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal amount, followed by a String column, AccSCControl. Nothing links the two,
            ''' so changing the amount leaves the string as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column paired in layout with TranSCControl. It can be set or left unchanged
            ''' independently of the amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCControl() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccSCControlColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount, separate from SCTranNetProceed and SCGrossProceed. Each is written
            ''' by its own setter, and none updates the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.SCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column following SCNetProceed, with the same DBNull read rule as the other
            ''' text columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCNetProceed() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccSCNetProceedColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccSCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount stored exactly. Rounding or totalling across rows happens only in
            ''' code that reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column laid out beside TranProceed. Assigning it never touches the amount, and
            ''' the amount never touches it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccProceed() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccProceedColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal with no range or sign check. A zero is stored as a real zero and is distinct
            ''' from a cell holding DBNull, which throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranBuyCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column next to TranBuyCapital. The pairing exists only in column order, and
            ''' this class enforces no rule between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccCapital() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccCapitalColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain Decimal storage. If the cell holds DBNull, CType throws InvalidCastException
            ''' rather than returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column after TranIncome. Stored verbatim, and an empty string is returned as an
            ''' empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccTI() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccTIColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccTIColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal amount whose sign is kept as given. A loss stored as -50 reads back as
            ''' -50, with no separate flag involved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column following TranGains. It is independent of the amount, so clearing the
            ''' gain does not clear this string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccGain() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccGainColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount stored and returned unchanged. Nothing here recomputes it when
            ''' AmortYTM, UnitFaceValue or any date column changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranAmortAccreColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String beside TranAmortAccre, with the same independence as the other amount and
            ''' text pairs in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccAmortAccre() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exact Decimal. Assigning it does not alter CostSC, CostFC or any other amount in the
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column after TranPreAcq, stored as given and read through the usual String
            ''' conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccPreAcq() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccPreAcqColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount kept on its own. It is not filled from BrokerageFee, ClearingFee or
            ''' StampDuty here, so callers must set it explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranExpensesColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String paired in order with TranExpenses. DBNull in the cell makes the getter throw
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccExpenses() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccExpensesColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount that is not derived from ExchgRateSF or the cost columns in this
            ''' class. A value of 0 is returned as 0 until something assigns it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranFXGnLColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.TranFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column following TranFXGnL, written and read independently of that amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccFXGnL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccFXGnLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.AccFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns the raw text with no interpretation. Callers decide what each
            ''' value means and must handle the DBNull exception for an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.MarriedDealColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.MarriedDealColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal fee stored exactly. It is not subtracted from any proceeds column by this
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.BrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.BrokerageFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Independent Decimal fee. With BrokerageFee at 10 and ClearingFee at 2, no property
            ''' here yields their sum of 12.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionTrn.ClearingFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last of the three fee columns, each stored separately. This class keeps no total of
            ''' BrokerageFee, ClearingFee and StampDuty, so any sum is computed by the reader.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    ' Like every getter above, this reads the Default row version and converts it
                    ' with CType. A deleted row throws here instead of returning its last value.
                    Return CType(Me(Me.tableLorvoVexPositionTrn.StampDutyColumn),Decimal)
                End Get
                Set
                    ' Writing through the indexer raises the column-change events and, for an
                    ' unchanged attached row, marks the row Modified, as every setter in this
                    ' class does.
                    Me(Me.tableLorvoVexPositionTrn.StampDutyColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
