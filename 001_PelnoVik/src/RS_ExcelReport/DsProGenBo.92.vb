Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Returns the column that receives the Decimal passed as Diminution to
            ''' AddLorvoVexPositionMstHstRow, which places it at index 54 of its value array.
            ''' Indexing a row with this object, as row(table.DiminutionColumn), skips the name
            ''' lookup that row("Diminution") performs on every read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' Like every column property in this class, this returns the field that
                    ' InitVars binds. It is Nothing before InitVars has run, or when the schema
                    ' has no column with that name.
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' The String passed as DRDiminution lands at index 55 of the value array, directly
            ''' before CRDiminution at 56. Both are Strings, so swapping the two arguments in a call
            ''' stores each value in the other's column, and no error or failed conversion reveals
            ''' it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' CRDiminution is index 56 of the value array. The column object belongs to this table
            ''' instance only: indexing a row of a cloned table with it throws ArgumentException.
            ''' Take the column from the same table whose rows you read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' ECLTest is index 57 and is passed as an Integer. With Option Strict Off, a Double
            ''' beyond the Integer range, such as 3E9, raises OverflowException at the call, before
            ''' any row is created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As DataColumn
                Get
                    Return Me.columnECLTest
                End Get
            End Property
            
            ''' <summary>
            ''' ValMethod is index 58 and is passed as a String. Under Option Strict Off, a number
            ''' given here is turned into text using the current culture. A Decimal of 1.5 becomes
            ''' "1.5" on one machine and "1,5" on another that uses a comma as the decimal
            ''' separator.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' WTHTax is index 59 and is a Decimal. The two Strings DrWTHTax and CrWTHTax follow it
            ''' at 60 and 61. A Double NaN passed here cannot become a Decimal, so the call fails
            ''' with OverflowException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' DrWTHTax is index 60. When the schema lacks this column, InitVars leaves the field
            ''' Nothing. The failure then appears only later, when row(table.DrWTHTaxColumn) throws
            ''' ArgumentNullException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' CrWTHTax is index 61, the last of the three WTHTax values. It and DrWTHTax at 60 are
            ''' both Strings, so the two can be swapped in a call without notice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' qBankAccNo is index 62 and is passed as a String. An Integer argument is accepted
            ''' under Option Strict Off and stored as its digits, so 007 written as a number arrives
            ''' as "7", without its leading zeros.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' qIntSector is index 63 and is the first of the two Short parameters; the other is
            ''' iDelta at 79. Only values from -32768 to 32767 convert.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' qRank is index 64 and is passed as a Double. A Decimal argument is converted to the
            ''' nearest Double and can lose digits beyond about 15 significant figures.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' Board is index 65 and is a String. A read through row(table.BoardColumn) returns
            ''' Object. If the row holds DBNull there, applying CStr to the result throws
            ''' InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' CloseCycle is index 66 and is an Integer. A Double argument is rounded half to even,
            ''' so 7.5 is stored as 8 while 6.5 is stored as 6.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' LCD is index 67, and NCD follows at 68. Both are Dates, so exchanging the two
            ''' arguments goes unnoticed. A String argument is parsed with the current culture, so
            ''' the same text can yield different days on machines with different settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' NCD is index 68. Any time of day in the argument is stored with it, since nothing
            ''' here truncates the value to a date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' BndCalc_c is index 69 and is passed as a Double. A value such as 0.1 is therefore
            ''' held in binary floating point and may not equal the same figure read from a Decimal
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' ExFaceValue is index 70 and opens a run of five Decimals that ends with TestValue at
            ''' 74. Arguments misplaced within this run convert silently, because every position
            ''' accepts the same type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcq is index 71, immediately before ExPreAcqSC at 72. An Integer argument
            ''' widens exactly, so 5 becomes 5D with no rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC is index 72, and PreAcqSC follows at 73. The two names differ only by the
            ''' Ex prefix, so mapping a value to the wrong one of them raises no error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' PreAcqSC is index 73. PreAcqFC is not next to it; it sits at index 86, near the end
            ''' of the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' TestValue is index 74, the last of the Decimal run that starts at ExFaceValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKey is index 75 and is passed as a String. It is not among the columns
            ''' that FindByqMasterFlagHistoryDateqMasterID searches, so that key does not reject
            ''' repeated values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlag is index 76 and is an Integer. Under Option Strict Off, a Boolean
            ''' passed here is stored as -1 for True and 0 for False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' fPriceMultiple is index 77, and fRefPrice follows at 78. Both are Doubles, so no
            ''' type check catches the two being given in the wrong order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' fRefPrice is index 78. The Double parameter accepts NaN and the infinities, so
            ''' nothing at the call rejects them, unlike the Decimal parameters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' iDelta is index 79, the second Short parameter. A Byte or Short argument widens
            ''' without loss, but an Integer or Long must fall within the Short range.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' ValFlag is index 80 and is an Integer. As with iMultiEvtFlag, a Boolean passed here
            ''' arrives as -1 or 0, not as 1 or 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Duration is index 81 and is a Double. A TimeSpan argument does not compile here,
            ''' because no conversion exists from TimeSpan to Double.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityProfit is index 82 and is passed as a Decimal. A Double argument beyond
            ''' about 7.9E28 exceeds the Decimal range, and the call throws OverflowException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' qInvType is index 83, and BCC follows at 84. Both are Strings, so a swapped pair is
            ''' stored without complaint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' BCC is index 84. InitVars binds this column by the text "BCC", while the value array
            ''' places it by position. A rename in the schema therefore breaks the binding but not
            ''' the add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' CshMstAccruedValuation is index 85 and is passed as an Integer. A fractional
            ''' argument such as 12.5 is rounded half to even, to 12, before it is stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
                Get
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' PreAcqFC is index 86, far from PreAcqSC at 73. Moving this parameter next to
            ''' PreAcqSC would also require moving its value in the array and, under the
            ''' column-order rule, the column itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            ''' <summary>
            ''' GLPrefix is index 87, and qAgentCode follows at 88; both are Strings. Leading or
            ''' trailing spaces in the argument are stored as given, since nothing here trims them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As DataColumn
                Get
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            ''' <summary>
            ''' qAgentCode is index 88. Finding rows by this value needs a scan or Select, because
            ''' only qMasterFlag, HistoryDate and qMasterID feed the Find method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is index 89 and is a Date that the caller supplies.
            ''' AddLorvoVexPositionMstHstRow does not fill it automatically.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy is index 90, the final entry among the 91 values and the last binding in
            ''' InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' An empty table gives 0, so a loop from 0 To table.Count - 1 runs no times. Used with
            ''' Item, it supports index loops over every row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every row in the collection, including rows marked Deleted whose
                    ' deletion has not been accepted yet. It can therefore exceed the number of
                    ' rows that still hold current data. Browsable(False) keeps it out of designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the Default property, so table(i) is shorthand for table.Item(i). The index
            ''' is the row's position in Rows, and it shifts when earlier rows are removed. For a
            ''' stable lookup, use FindByqMasterFlagHistoryDateqMasterID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionMstHstRow
                Get
                    ' An index below 0, or at or above Count, throws IndexOutOfRangeException. The
                    ' row returned may be marked Deleted, in which case reading its current values
                    ' throws DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),LorvoVexPositionMstHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Use this overload to add a row the caller has filled field by field, for example
            ''' when some columns must stay DBNull. Rows.Add raises RowChanging and RowChanged with
            ''' DataRowAction.Add, so listeners run before this returns. An exception thrown by a
            ''' listener reaches the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionMstHstRow(ByVal row As LorvoVexPositionMstHstRow)
                ' The row must come from this table's NewRow. A row that already belongs to a
                ' table throws ArgumentException. A row whose key duplicates an existing row
                ' throws ConstraintException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds one row from 91 arguments, one per column, and returns it.
            ''' Every argument is typed, so none can carry DBNull.Value; a String parameter given
            ''' DBNull throws InvalidCastException at the call. To store nulls, use NewRow, assign
            ''' DBNull.Value through the row indexer, and pass the row to the overload above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionMstHstRow( _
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
                        ByVal AmortYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterestSC As Decimal,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal DRAccruedInt As String,  _
                        ByVal CRAccruedInt As String,  _
                        ByVal AccIntFx As Decimal,  _
                        ByVal DrAccIntFx As String,  _
                        ByVal CrAccIntFx As String,  _
                        ByVal AmortAccreationSC As Decimal,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal DRAmortAccre As String,  _
                        ByVal CRAmortAccre As String,  _
                        ByVal AmortAccreFX As Decimal,  _
                        ByVal DrAmortAccreFX As String,  _
                        ByVal CrAmortAccreFX As String,  _
                        ByVal Diminution As Decimal,  _
                        ByVal DRDiminution As String,  _
                        ByVal CRDiminution As String,  _
                        ByVal ECLTest As Integer,  _
                        ByVal ValMethod As String,  _
                        ByVal WTHTax As Decimal,  _
                        ByVal DrWTHTax As String,  _
                        ByVal CrWTHTax As String,  _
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
                        ByVal qInvType As String,  _
                        ByVal BCC As String,  _
                        ByVal CshMstAccruedValuation As Integer,  _
                        ByVal PreAcqFC As Decimal,  _
                        ByVal GLPrefix As String,  _
                        ByVal qAgentCode As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexPositionMstHstRow
                ' With Option Strict Off, a wider argument is narrowed at the call site, before
                ' any row exists. For example, an Integer of 40000 passed for qIntSector or iDelta
                ' (both Short) raises OverflowException. A Double of 2.5 passed for an Integer
                ' parameter such as ECLTest is stored as 2, because the conversion rounds half to
                ' even.
                Dim rowLorvoVexPositionMstHstRow As LorvoVexPositionMstHstRow = CType(Me.NewRow,LorvoVexPositionMstHstRow)
                ' The values must follow the table's column order exactly, because ItemArray
                ' assigns by position, not by name. This list mirrors the order in InitVars. If a
                ' column moves in the schema but its value does not move here, the value lands in
                ' the wrong column, or the add fails with a conversion error when the types
                ' differ.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, AmortYTM, ValueYTM, AccruedInterestSC, AccruedInterest, DRAccruedInt, CRAccruedInt, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreation, DRAmortAccre, CRAmortAccre, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, Diminution, DRDiminution, CRDiminution, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, CshMstAccruedValuation, PreAcqFC, GLPrefix, qAgentCode, KeyInDate, KeyInBy}
                ' ItemArray converts each value to its column's type and throws if the array holds
                ' more values than the table has columns. A Nothing entry leaves the column at its
                ' default value instead of storing DBNull. The Date, Decimal, Double, Integer and
                ' Short parameters can never be Nothing, so those columns always get a value; a
                ' Date argument passed as Nothing arrives as 1/1/0001.
                rowLorvoVexPositionMstHstRow.ItemArray = columnValuesArray
                ' Adding enforces the table's constraints. If the key used by Find is in place, a
                ' second row with the same qMasterFlag, HistoryDate and qMasterID throws
                ' ConstraintException, and nothing is added.
                Me.Rows.Add(rowLorvoVexPositionMstHstRow)
                ' The row comes back already attached, in the Added state. Later assignments to it
                ' change the table directly. The row stays Added until AcceptChanges, so a
                ' DataAdapter update would still insert it as a new row.
                Return rowLorvoVexPositionMstHstRow
            End Function
            
            ''' <summary>
            ''' Returns the table's own row object, not a copy, so edits to it change the table.
            ''' String key comparison follows the table's CaseSensitive setting. When that setting
            ''' is False, a qMasterID of "abc" finds a row stored as "ABC".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexPositionMstHstRow
                ' Rows.Find searches the primary key, so the key must be exactly these three
                ' columns in this order. A table with no primary key throws
                ' MissingPrimaryKeyException. The call returns Nothing when no row matches.
                ' HistoryDate is compared in full, including the time, so 10:30 on a given day
                ' does not find a row stored at midnight of that day.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexPositionMstHstRow)
            End Function
            
            ''' <summary>
            ''' Produces an empty table with this schema, typed as this class. The result belongs to
            ''' no DataSet, so relations from the containing set are not carried to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and it creates the new table
                ' through CreateInstance. That is why this cast to the typed table succeeds.
                Dim cln As LorvoVexPositionMstHstDataTable = CType(MyBase.Clone,LorvoVexPositionMstHstDataTable)
                ' This rebinds the clone's column fields by name to the columns the clone now
                ' owns, so that its column properties return the clone's columns.
                cln.InitVars
                ' The declared return type is DataTable, so callers must cast, as in
                ' CType(t.Clone(), LorvoVexPositionMstHstDataTable), to reach the typed members.
                ' The cast succeeds because of the steps above.
                Return cln
            End Function
            
            ''' <summary>
            ''' Each call constructs a new instance, so nothing held in this table's fields is
            ''' shared with the result.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy build their result through this method, so copies come
                ' back as this typed table rather than a plain DataTable.
                Return New LorvoVexPositionMstHstDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the typed column fields to columns of this table. It only reads Columns and
            ''' never creates, adds or removes a column, so it must run after the columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name. A name that is not present in Columns
                ' yields Nothing, and the matching property then returns Nothing with no error
                ' until a caller uses it. This must run again whenever the set of columns is
                ' replaced, as Clone does.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' HistoryDate is the second of the three key columns, after qMasterFlag. This
                ' matches the order of the values that FindByqMasterFlagHistoryDateqMasterID
                ' passes to Rows.Find.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                ' qMasterID completes the three-part key. These first three bindings are the only
                ' columns the Find method depends on.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnTIncome = MyBase.Columns("TIncome")
                Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
                Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
                Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
                Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
                Me.columnValGains = MyBase.Columns("ValGains")
                Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
                Me.columnAccIntFx = MyBase.Columns("AccIntFx")
                ' When no column matches a name exactly, the collection falls back to a
                ' case-insensitive match, so DrAccIntFx would still bind to a column spelled
                ' DRACCINTFX. If two columns differ only in case, that fallback throws instead of
                ' returning Nothing.
                Me.columnDrAccIntFx = MyBase.Columns("DrAccIntFx")
                Me.columnCrAccIntFx = MyBase.Columns("CrAccIntFx")
                Me.columnAmortAccreationSC = MyBase.Columns("AmortAccreationSC")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
                Me.columnAmortAccreFX = MyBase.Columns("AmortAccreFX")
                Me.columnDrAmortAccreFX = MyBase.Columns("DrAmortAccreFX")
                Me.columnCrAmortAccreFX = MyBase.Columns("CrAmortAccreFX")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnDRDiminution = MyBase.Columns("DRDiminution")
                Me.columnCRDiminution = MyBase.Columns("CRDiminution")
                Me.columnECLTest = MyBase.Columns("ECLTest")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnWTHTax = MyBase.Columns("WTHTax")
                Me.columnDrWTHTax = MyBase.Columns("DrWTHTax")
                Me.columnCrWTHTax = MyBase.Columns("CrWTHTax")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnValFlag = MyBase.Columns("ValFlag")
                Me.columnDuration = MyBase.Columns("Duration")
                Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
                Me.columnPreAcqFC = MyBase.Columns("PreAcqFC")
                Me.columnGLPrefix = MyBase.Columns("GLPrefix")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                ' KeyInBy is the last of 91 bindings and matches the last value in
                ' AddLorvoVexPositionMstHstRow. A column added to the schema cannot be reached
                ' through a typed property until a binding for it is added here.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
