Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            
            ''' <summary>
            ''' Returns the stored DataColumn for PreAcqSC instead of looking it up by name, so
            ''' row(table.PreAcqSCColumn) and row.IsNull(table.PreAcqSCColumn) skip a name search on
            ''' every access. The many-argument Add overload fills this column from position 59 of
            ''' its value array, using a Decimal argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' TestValue is written from position 60 of the Add overload's array and comes in as a
            ''' Decimal. A Decimal parameter cannot hold Nothing, so a caller who passes Nothing
            ''' stores 0, and that overload cannot leave this column null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKey is a String argument at position 61. Unlike the numeric columns around
            ''' it, a Nothing argument here leaves the column at its default instead of writing a
            ''' value, so the column can come out null while its neighbours read 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlag is passed as an Integer at position 62. With Option Strict Off, a
            ''' Double argument is narrowed at the call with rounding to even, so 2.5 becomes 2. A
            ''' value outside the Integer range throws OverflowException before the method body
            ''' runs, and no row is created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' fPriceMultiple at position 63 and fRefPrice at position 64 are adjacent Double
            ''' parameters. If a call swaps the two arguments, the compiler does not catch it
            ''' because the types match, and each value is silently stored in the other column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' fRefPrice holds position 64. Passing this column object with
            ''' DataRowVersion.Original, as in row(table.fRefPriceColumn, DataRowVersion.Original),
            ''' reads the value from before the current edits, but only for rows that have an
            ''' original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' iDelta is the only column from PreAcqSC onward that the Add overload takes as a
            ''' Short, at position 65. A Short holds -32768 to 32767, so an Integer argument of
            ''' 40000 throws OverflowException at the call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' ValFlag comes from position 66 as an Integer. Nothing becomes 0 for an Integer
            ''' parameter, so a 0 read back through this column does not show whether the caller
            ''' meant 0 or supplied nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Duration at position 67 is a Double, while MaturityProfit next to it is a Decimal.
            ''' Under Option Strict Off, a Double passed where a Decimal is expected converts
            ''' implicitly, and a magnitude beyond Decimal's range, such as 1E+30, throws
            ''' OverflowException at the call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityProfit is filled from position 68 with a Decimal argument. Like the other
            ''' Decimal columns, it receives 0 rather than null when the caller passes Nothing
            ''' through the Add overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is copied straight from the caller's Date argument into position 69. The
            ''' Add overload does not supply the current time itself, so the stored value is only
            ''' what the caller passes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy, at position 70, sits right after KeyInDate, but the two are set
            ''' independently. One can hold a value while the other is left at its default, for
            ''' example when KeyInBy is passed as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' AmortYTM is passed as a Double at position 71. It sits between KeyInBy and
            ''' AccruedInterestSC, so an argument list shifted by one here would push a String or
            ''' Decimal into the wrong type and column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            ''' <summary>
            ''' AccruedInterestSC fills position 72. It shares its name with AccruedInterest at
            ''' position 39 but is not next to it in the array. Position, not name, decides which
            ''' column receives each value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            ''' <summary>
            ''' AccIntFx at position 73 is a Decimal, followed by the Strings DrAccIntFx and
            ''' CrAccIntFx at positions 74 and 75. Under Option Strict Off, a Decimal passed by
            ''' mistake into one of those String parameters is silently converted to text and not
            ''' rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As DataColumn
                Get
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' DrAccIntFx is a String at position 74. A Nothing argument leaves its default in
            ''' place, which may be DBNull, so read it with row.IsNull(table.DrAccIntFxColumn)
            ''' before converting it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' CrAccIntFx is a String at position 75, the second of the two text columns after
            ''' AccIntFx. Swapping it with DrAccIntFx in a call compiles because both are Strings,
            ''' and the values end up in the wrong columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' AmortAccreationSC takes position 76 as a Decimal. It starts the second group of one
            ''' amount column followed by two text columns, and AmortAccreFX follows at 77.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            ''' <summary>
            ''' AmortAccreFX is a Decimal at position 77, followed by the Strings DrAmortAccreFX and
            ''' CrAmortAccreFX. This is the same amount-then-two-strings order used for AccIntFx at
            ''' 73 through 75.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' DrAmortAccreFX fills position 78 from a String argument. Nothing leaves the column
            ''' at its default and does not write an empty string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' CrAmortAccreFX fills position 79 from a String argument. It closes the AmortAccreFX
            ''' group, and ECLTest at 80 is the next value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' ECLTest is passed as an Integer at position 80. Under Option Strict Off, a Boolean
            ''' argument converts with True becoming -1 and False becoming 0, so a flag passed as
            ''' True is stored as -1, not 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As DataColumn
                Get
                    Return Me.columnECLTest
                End Get
            End Property
            
            ''' <summary>
            ''' ValMethod fills position 81 with a String. Comparisons made through this column in
            ''' DataView filters or Select follow the table's CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' WTHTax is a Decimal at position 82 and is followed by DrWTHTax and CrWTHTax at 83
            ''' and 84. This repeats the amount-then-two-strings order seen for AccIntFx and
            ''' AmortAccreFX.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' DrWTHTax fills position 83 from a String argument. Like the other Dr text columns, a
            ''' Nothing argument leaves its default value in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' CrWTHTax fills position 84 from a String argument. It ends the WTHTax group before
            ''' qInvType at 85.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' qInvType is a String at position 85. It is not part of the primary key, so duplicate
            ''' values across rows are allowed, and Find cannot search by it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' BCC fills position 86 from a String argument. Nothing leaves the default, so callers
            ''' that read it should check IsNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' CshMstAccruedValuation is an Integer at position 87. As with ValFlag, Nothing turns
            ''' into 0 on the way in, so this overload cannot store null for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
                Get
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' PreAcqFC is a Decimal at position 88, far from PreAcqSC at 59. Adding arguments to
            ''' the overload means finding each one's position in the array, not placing it beside a
            ''' similarly named column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            ''' <summary>
            ''' GLPrefix fills position 89 with a String. A Nothing argument keeps the column
            ''' default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As DataColumn
                Get
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            ''' <summary>
            ''' qAgentCode is the last of the 91 values in the Add overload's array, at position 90.
            ''' Setting ItemArray with more values than the table has columns throws
            ''' ArgumentException, so the table needs at least 91 columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' Nothing is cached here. Rows.Remove lowers the value at once, and row.Delete on a
            ''' row still in the Added state also removes it from Rows straight away.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every entry in Rows, including rows marked Deleted that have not
                    ' been accepted yet. Count can therefore be higher than the number of current
                    ' rows a caller expects. Browsable(False) keeps the property out of designer
                    ' property lists.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Pairs with Count for indexed loops. For i = 0 To t.Count - 1 visits each entry, and
            ''' when the table has no rows Count is 0, so the loop body does not run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
                Get
                    ' The index runs from 0 to Count - 1, and anything else throws
                    ' IndexOutOfRangeException. Deleted rows can still be reached here, and
                    ' reading a field of one throws DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Unlike the many-argument overload, this one takes a row the caller has already
            ''' filled. The caller can set any column to DBNull.Value before adding, which the other
            ''' overload cannot do for value-type columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetBidHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table. A row already in this table or another one makes Add throw
                ' ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' This overload takes one argument per column, in the same order as the ItemArray
            ''' below. It creates, fills and adds the row in one call, then returns it so the caller
            ''' can keep working with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetBidHoldingSelectRow( _
                        ByVal qMasterFlag As Integer,  _
                        ByVal HistoryDate As Date,  _
                        ByVal qMasterID As String,  _
                        ByVal qProductType As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal ParcelID As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal DevCostFC As Decimal,  _
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal RefMarketValueFC As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal ExchgRate As Double,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal DRGainsStock As String,  _
                        ByVal CRGainsStock As String,  _
                        ByVal UnrealisedGainsExchg As Decimal,  _
                        ByVal DRGainsExchg As String,  _
                        ByVal CRGainsExchg As String,  _
                        ByVal TIncome As Decimal,  _
                        ByVal TRealisedGain As Decimal,  _
                        ByVal TRealisedGainFX As Decimal,  _
                        ByVal TUnrealisedGainsStock As Decimal,  _
                        ByVal TUnrealisedGainsExchg As Decimal,  _
                        ByVal ValGains As Decimal,  _
                        ByVal CheckValReturn As Double,  _
                        ByVal Ratio As Double,  _
                        ByVal PriceCurr As Double,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal DRAccruedInt As String,  _
                        ByVal CRAccruedInt As String,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal DRAmortAccre As String,  _
                        ByVal CRAmortAccre As String,  _
                        ByVal Diminution As Decimal,  _
                        ByVal DRDiminution As String,  _
                        ByVal CRDiminution As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal qIntSector As Short,  _
                        ByVal qRank As Double,  _
                        ByVal Board As String,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal BndCalc_c As Double,  _
                        ByVal ExFaceValue As Decimal,  _
                        ByVal ExPreAcq As Decimal,  _
                        ByVal ExPreAcqSC As Decimal,  _
                        ByVal PreAcqSC As Decimal,  _
                        ByVal TestValue As Decimal,  _
                        ByVal vaHedgeTagKey As String,  _
                        ByVal iMultiEvtFlag As Integer,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal fRefPrice As Double,  _
                        ByVal iDelta As Short,  _
                        ByVal ValFlag As Integer,  _
                        ByVal Duration As Double,  _
                        ByVal MaturityProfit As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal AmortYTM As Double,  _
                        ByVal AccruedInterestSC As Decimal,  _
                        ByVal AccIntFx As Decimal,  _
                        ByVal DrAccIntFx As String,  _
                        ByVal CrAccIntFx As String,  _
                        ByVal AmortAccreationSC As Decimal,  _
                        ByVal AmortAccreFX As Decimal,  _
                        ByVal DrAmortAccreFX As String,  _
                        ByVal CrAmortAccreFX As String,  _
                        ByVal ECLTest As Integer,  _
                        ByVal ValMethod As String,  _
                        ByVal WTHTax As Decimal,  _
                        ByVal DrWTHTax As String,  _
                        ByVal CrWTHTax As String,  _
                        ByVal qInvType As String,  _
                        ByVal BCC As String,  _
                        ByVal CshMstAccruedValuation As Integer,  _
                        ByVal PreAcqFC As Decimal,  _
                        ByVal GLPrefix As String,  _
                        ByVal qAgentCode As String) As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
                ' NewRow gives a detached row filled with column defaults. It is not yet in Rows,
                ' so Count is unchanged until the Add below. The CType needs NewRow to produce
                ' this row type, or it throws InvalidCastException.
                Dim rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow As pvLorvoVexPositionMstHstGetBidHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
                ' Values are assigned by position, so this list must follow the table's column
                ' order exactly. If a column is added or moved in the schema, every later value
                ' lands in the wrong column, or the assignment fails when a value cannot be
                ' converted to that column's type. A Date argument passed as Nothing arrives as
                ' Date.MinValue (1/1/0001), not DBNull, so this overload cannot store a null date.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, AmortYTM, AccruedInterestSC, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, qInvType, BCC, CshMstAccruedValuation, PreAcqFC, GLPrefix, qAgentCode}
                ' A Nothing string entry leaves that column at its default value instead of
                ' writing a value. If a conversion fails here, the exception comes before Add, so
                ' the table is left unchanged.
                rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow.ItemArray = columnValuesArray
                ' Key uniqueness and non-null checks run here, not when ItemArray is set. A second
                ' row with the same qMasterFlag, HistoryDate and qMasterID fails while constraints
                ' are enforced. A Nothing qMasterID fails when that key column's default is null,
                ' because key columns cannot hold null.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow)
                ' The returned row is now in Rows with RowState Added. It is included in
                ' GetChanges until AcceptChanges marks it Unchanged.
                Return rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Calling this before the many-argument Add lets a caller check for an existing row
            ''' with the same three key values. That avoids the constraint exception Add raises for
            ''' a duplicate key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
                ' Rows.Find needs a primary key of exactly these three columns, in this order. It
                ' throws MissingPrimaryKeyException when the table has no key, and returns Nothing
                ' when no row matches. HistoryDate is compared including its time part, so a value
                ' with a time of day does not match the same day at midnight.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The clone has no parent DataSet and starts with none of this table's rows, so Find
            ''' on it returns Nothing until rows are loaded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema and constraints but no rows. It builds the new
                ' object through CreateInstance, so that override must return this same type or
                ' the CType here fails.
                Dim cln As pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable)
                ' InitVars is called on the clone, not on Me. The copy has its own DataColumn
                ' objects, and column fields taken from this table would not belong to it.
                cln.InitVars
                ' The return type is DataTable, so callers must CType the result back to this
                ' class to reach the typed column properties and Add overloads.
                Return cln
            End Function
            
            ''' <summary>
            ''' Each call yields a separate new table with no rows and no parent DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable calls this when it clones or copies the table. Returning a plain
                ' DataTable would break the cast in Clone.
                Return New pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
