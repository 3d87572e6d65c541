' Gives typed, per-column access to the cells of two DataRow types nested in the DsProGenBo
' DataSet, so callers read and write Decimal, Double, Short, Integer, Date, Boolean or String
' values instead of Object. Every property follows one path. The getter passes a DataColumn object
' held by the row's typed table to the DataRow indexer and converts the boxed cell with CType. The
' setter writes back through the same indexer, so the DataColumn applies its type, constraint and
' read-only rules. The only state the accessors share is that typed table reference, which the
' second row type caches from Me.Table in its constructor. No getter here checks for DBNull, so
' callers should test IsNull on the column before reading a cell that may be empty, because CType
' on DBNull raises InvalidCastException.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingRow
            Inherits DataRow
            
''' <summary>
''' Indexing the row by the DataColumn object finds the cell directly, without the name lookup a
''' string key would need. CType unboxes the stored value, so a cell holding Decimal 12.50 returns
''' 12.50 unchanged. A DBNull cell raises InvalidCastException, and a row whose RowState is Deleted
''' raises DeletedRowInaccessibleException.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    ' The boxed value goes through the DataRow indexer, which raises
                    ' ColumnChanging and ColumnChanged on the table. For a row already in a table
                    ' and not inside BeginEdit, it also moves RowState from Unchanged to Modified.
                    ' A value the column cannot hold raises ArgumentException at this point.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExPreAcqSCColumn) = value
                End Set
            End Property
            
''' <summary>
''' Reads and writes a column separate from ExPreAcqSC, using the same Decimal pattern. Nothing here
''' links the two, so updating one cell never recalculates or copies into the other.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PreAcqSCColumn) = value
                End Set
            End Property
            
''' <summary>
''' Decimal keeps base-10 values exactly, so 0.1 + 0.2 computed from values read here gives exactly
''' 0.3. If the cell held another numeric type, CType would convert it through the Visual Basic
''' runtime, and a non-numeric string would raise InvalidCastException.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TestValueColumn),Decimal)
                End Get
                Set
                    ' Inside BeginEdit the assignment lands in the row's Proposed version. The
                    ' getter above then returns that proposed value until EndEdit commits it or
                    ' CancelEdit restores the earlier one.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TestValueColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' CType on a boxed DateTime returns it unchanged, time of day included, and
                    ' the getter applies no time zone or culture conversion. A DBNull cell throws
                    ' rather than yielding Date.MinValue.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInDateColumn),Date)
                End Get
                Set
                    ' The setter stores the whole DateTime, so a value carrying a time of day
                    ' keeps it. Callers comparing against a calendar day need to use the .Date
                    ' part of what they read back.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInDateColumn) = value
                End Set
            End Property
            
''' <summary>
''' Text is returned exactly as stored, with no trimming or case change. A DBNull cell raises
''' InvalidCastException instead of returning Nothing.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInByColumn) = value
                End Set
            End Property
            
''' <summary>
''' Like the other String accessors, this one only unboxes. If the cell held a number, CType would
''' return its text form, so Integer 42 would come back as "42".
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBndLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBndLinkColumn) = value
                End Set
            End Property
            
''' <summary>
''' When the column has a MaxLength, the DataColumn enforces it during this setter, so an over-long
''' string fails with an exception at the moment of assignment.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ISINCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ISINCodeColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetClassColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetClassColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockNameColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockNameColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' The column passed to the indexer must belong to this row's own table. A
                    ' DataColumn from any other table makes the indexer raise ArgumentException
                    ' instead of reading a cell.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DescriptionColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qIssuerCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qIssuerCodeColumn) = value
                End Set
            End Property
            
''' <summary>
''' Double is binary floating point, so a cell that held Decimal 0.1 would come back as the nearest
''' Double and lose exactness. Equality tests on values read here should allow a tolerance.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IssuedSizeColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IssuedSizeColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetAccTypeColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCurrencyColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qCountryIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qCountryIDColumn) = value
                End Set
            End Property
            
''' <summary>
''' Short spans -32768 to 32767. CType on a boxed Integer outside that range, such as 40000, raises
''' OverflowException instead of wrapping, while a value already stored as Short passes straight
''' through.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.InactiveColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.InactiveColumn) = value
                End Set
            End Property
            
''' <summary>
''' Narrowing to Integer rounds half to even. If the cell held Double 2.5, the getter would return
''' 2, and a cell holding 3.5 would return 4.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCycleColumn) = value
                End Set
            End Property
            
''' <summary>
''' Integer covers -2147483648 to 2147483647. A stored Long or Decimal beyond that makes the getter
''' throw OverflowException rather than return a truncated number.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LowCostMVColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LowCostMVColumn) = value
                End Set
            End Property
            
''' <summary>
''' This flag is a Short, not a Boolean, and the getter returns whatever number is stored. A stored
''' 2 comes back as 2 and is not folded to 1, so tests written as = 1 and &lt;&gt; 0 can disagree.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ListedFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ListedFlagColumn) = value
                End Set
            End Property
            
''' <summary>
''' Follows the same Short pattern as ListedFlag. On a row whose RowState is Deleted, this read
''' throws; the old value stays reachable through the DataRow indexer overload that takes
''' DataRowVersion.Original.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IslamicFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IslamicFlagColumn) = value
                End Set
            End Property
            
''' <summary>
''' Values read here are binary floating point, so arithmetic on them can differ in the last digits;
''' 0.1 + 0.2 as Double is not exactly 0.3.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecqRank() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecqRankColumn),Double)
                End Get
                Set
                    ' Double.NaN and the infinities can be written through this setter and read
                    ' back. They are ordinary Double values, not DBNull, so IsNull stays False for
                    ' them.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecqRankColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RatingAgency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatingAgencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatingAgencyColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SingleIssue() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SingleIssueColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SingleIssueColumn) = value
                End Set
            End Property
            
''' <summary>
''' The setter boxes the Short, and the DataColumn converts it to the column's own DataType when
''' that differs. The DataColumn raises ArgumentException if the value cannot be stored.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Frequency() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.FrequencyColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.FrequencyColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Coupon() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CouponColumn),Double)
                End Get
                Set
                    ' Any unique or key constraint covering this column is checked at this
                    ' assignment when the row belongs to a table whose DataSet has
                    ' EnforceConstraints set. A violation surfaces here as a ConstraintException.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CouponColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecMaturityDate() As Date
                Get
                    ' DateTime is a value type, so the getter hands back a copy. Changing it
                    ' locally does nothing to the row until it is assigned back through the
                    ' setter.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecMaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecMaturityDateColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExcelBasis() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExcelBasisColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExcelBasisColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HolBasis() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HolBasisColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HolBasisColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Spread() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpreadColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpreadColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCDAdj() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDAdjColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDAdjColumn) = value
                End Set
            End Property
            
''' <summary>
''' A Short setter cannot carry values outside -32768 to 32767. Under Option Strict Off, passing a
''' wider variable is narrowed implicitly at the call site and raises OverflowException if it does
''' not fit.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCDAdj() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.NCDAdjColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.NCDAdjColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecLCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecLCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecLCDColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecNCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecNCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecNCDColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate4NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDate4NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDate4NCDColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBondType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBondTypeColumn),String)
                End Get
                Set
                    ' Setting a column marked ReadOnly raises ReadOnlyException only once the row
                    ' has been added to its table. A detached new row can still be filled in
                    ' through this setter.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBondTypeColumn) = value
                End Set
            End Property
            
''' <summary>
''' CType to Boolean tests numeric cells against zero, so 0 gives False and any nonzero number, such
''' as 5, gives True. A string cell is parsed, and text that is neither a Boolean word nor a number
''' raises InvalidCastException.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SpecialValuation() As Boolean
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpecialValuationColumn),Boolean)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpecialValuationColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditScore() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CreditScoreColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CreditScoreColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCustodian() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndCustodianColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndCustodianColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecuredFlag() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SecuredFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SecuredFlagColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignStock() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ForeignStockColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ForeignStockColumn) = value
                End Set
            End Property
            
''' <summary>
''' If the cell held a string, CType would parse it with the current culture. The same text can
''' therefore yield different dates under different regional settings.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CallableDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CallableDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CallableDateColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndTypeDesc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndTypeDescColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndTypeDescColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Term() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TermColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TermColumn) = value
                End Set
            End Property
            
''' <summary>
''' The property name carries a leading underscore because the bare word Class is a Visual Basic
''' keyword, while the column it reads is ClassColumn.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _Class() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn) = value
                End Set
            End Property
            
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayCoupon() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn) = value
                End Set
            End Property
            
''' <summary>
''' Changes made through this setter and every other one stay in memory in the DataSet.
''' AcceptChanges makes them the Original values, and RejectChanges discards them.
''' </summary>
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
            Inherits DataRow
            
            ''' <summary>
            ''' Only a DataTable creates a DataRowBuilder, so instances of this type come from their
            ''' table's row-creation path. Friend also limits direct calls to this assembly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first because it binds the row to its table. Until
                ' it has run, Me.Table cannot supply the reference that the cast on the next line
                ' needs.
                MyBase.New(rb)
                ' Caching the typed table spares every accessor below a cast. A row's table never
                ' changes after creation, so the cached reference stays valid. A row built by a
                ' table of another type would fail this cast with InvalidCastException.
                Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
            End Sub
            
            ''' <summary>
            ''' This property reads through the cached typed table set in the constructor. It
            ''' therefore works as soon as the row exists, even before the row is added to the
            ''' table's Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn),String)
                End Get
                Set
                    ' On a row not yet added to its table, the assignment leaves RowState as
                    ' Detached. Adding the row makes it Added, and edits made after AcceptChanges
                    ' mark it Modified.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Date accessors in this row type are independent. Nothing here checks one date
            ''' against another, so the setters accept a PurchaseDate later than MaturityDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' When a unique constraint or key covers this column, the table's CaseSensitive
            ''' setting decides whether two values differing only in case clash. The accessor itself
            ''' compares nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' After the row is taken out of its table with Rows.Remove, it is detached with no
            ''' current values. Reading this property then raises RowNotInTableException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
