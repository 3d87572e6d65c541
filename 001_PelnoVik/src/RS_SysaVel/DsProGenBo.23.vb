' Defines a typed table of position-history rows inside the DsProGenBo dataset, so callers get
' typed rows and typed column handles instead of name lookups. Each private field caches one
' DataColumn, and a read-only property hands that same object out for indexing rows without string
' names. The wide Add overload builds a row by position from its arguments and appends it.
' FindByqMasterFlagHistoryDateqMasterID looks a row up by a three-part key. Clone and
' CreateInstance make copies keep this subclass, so the casts to it succeed.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
        
        ''' <summary>
        ''' Cached handle for the PreAcqSC column, the first of the 32 columns whose fields are
        ''' declared here. It is Nothing until assigned, and PreAcqSCColumn returns whatever it
        ''' holds at that moment.
        ''' </summary>
        Private columnPreAcqSC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for the TestValue column, which receives element 60 of the array built in the Add
        ''' overload when the column order matches the parameter order.
        ''' </summary>
        Private columnTestValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for vaHedgeTagKey, a String column filled from element 61 of the Add overload's
        ''' value array.
        ''' </summary>
        Private columnvaHedgeTagKey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for iMultiEvtFlag, which the Add overload feeds with an Integer, so a row added
        ''' that way never has DBNull here.
        ''' </summary>
        Private columniMultiEvtFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' fPriceMultiple and fRefPrice (next field) are both filled from Double parameters at
        ''' array elements 63 and 64, one after the other.
        ''' </summary>
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columnfRefPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for iDelta, which the Add overload feeds with a Short.
        ''' </summary>
        Private columniDelta As Global.System.Data.DataColumn
        
        Private columnValFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for Duration, filled from a Double parameter at array element 67.
        ''' </summary>
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnMaturityProfit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KeyInDate and KeyInBy (next field) sit at array elements 69 and 70, a Date followed by a
        ''' String.
        ''' </summary>
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnAmortYTM As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This field and the next eight cover a run of the value array from element 72
        ''' (AccruedInterestSC) to 80 (ECLTest). Swapping two neighbouring String columns such as
        ''' DrAccIntFx and CrAccIntFx would not fail at run time, so their order must be kept in
        ''' step with the Add parameters.
        ''' </summary>
        Private columnAccruedInterestSC As Global.System.Data.DataColumn
        
        Private columnAccIntFx As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DrAccIntFx (element 74) and CrAccIntFx (element 75) are both Strings, so a mix-up
        ''' between them shows only in the stored data.
        ''' </summary>
        Private columnDrAccIntFx As Global.System.Data.DataColumn
        
        Private columnCrAccIntFx As Global.System.Data.DataColumn
        
        Private columnAmortAccreationSC As Global.System.Data.DataColumn
        
        Private columnAmortAccreFX As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DrAmortAccreFX (element 78) and CrAmortAccreFX (element 79) form another adjacent String
        ''' pair, open to the same silent swap.
        ''' </summary>
        Private columnDrAmortAccreFX As Global.System.Data.DataColumn
        
        Private columnCrAmortAccreFX As Global.System.Data.DataColumn
        
        Private columnECLTest As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for ValMethod, a String column at element 81, between ECLTest (Integer) and
        ''' WTHTax (Decimal).
        ''' </summary>
        Private columnValMethod As Global.System.Data.DataColumn
        
        Private columnWTHTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DrWTHTax and CrWTHTax (next field) are elements 83 and 84, both Strings.
        ''' </summary>
        Private columnDrWTHTax As Global.System.Data.DataColumn
        
        Private columnCrWTHTax As Global.System.Data.DataColumn
        
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnBCC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for CshMstAccruedValuation, an Integer column at element 87.
        ''' </summary>
        Private columnCshMstAccruedValuation As Global.System.Data.DataColumn
        
        Private columnPreAcqFC As Global.System.Data.DataColumn
        
        Private columnGLPrefix As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for qAgentCode, the last column: its value is element 90, the 91st and final
        ''' entry of the Add overload's array.
        ''' </summary>
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each column property from here down to qAgentCodeColumn returns its cached field
        ''' unchanged. Callers can use the returned object in row(column) to index a row without a
        ''' name lookup, and the result is only as valid as the field it reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' AmortYTMColumn exposes a Double column filled from element 71 of the positional array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterestSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccIntFxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccIntFx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAccIntFxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrAccIntFx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAccIntFxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrAccIntFx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortAccreationSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortAccreFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAmortAccreFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrAmortAccreFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAmortAccreFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrAmortAccreFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECLTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECLTest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        ''' <summary>
        ''' WTHTaxColumn exposes the Decimal column at element 82, whose neighbours at 83 and 84 are
        ''' its Dr and Cr String columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWTHTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrWTHTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrWTHTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrWTHTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrWTHTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshMstAccruedValuationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshMstAccruedValuation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreAcqFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLPrefix
            End Get
        End Property
        
        ''' <summary>
        ''' qAgentCodeColumn returns the handle of the table's final positional column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids by Browsable(false). It reports Rows.Count, which
        ''' still counts rows marked Deleted until AcceptChanges removes them, so it can be larger
        ''' than the number of live rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) yields a typed row. The index is zero-based, and an index
        ''' below 0 or at least Count raises IndexOutOfRangeException from the Rows collection. The
        ''' CType succeeds only while every row held by the table is of the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            Get
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Changing and Changed, and Deleting and Deleted below, form before and after pairs that
        ''' share one handler type. A handler attached to one of them receives only that event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBidHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBidHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting comes before a removal and Deleted after it. Code that must check or veto a
        ''' delete belongs on the Deleting side.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBidHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBidHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row that the caller built already, normally from this table's NewRow. Rows.Add
        ''' raises ArgumentException if the row already belongs to a table or was created by a
        ''' different table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstGetBidHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            ' Adding runs the table's constraints. If a primary key on the three lookup columns
            ' exists, a duplicate key raises ConstraintException and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call and returns it. Every value-typed parameter
        ''' (Integer, Date, Decimal, Double, Short) always stores a concrete value, so this overload
        ''' cannot leave those columns DBNull. To get DBNull there, assign DBNull.Value through the
        ''' column handle after adding, where the column allows it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow gives a detached row with the table's schema and default values. The CType
            ' relies on the table producing its typed row class.
            Dim rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow As pvLorvoVexPositionMstHstGetBidHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            ' Values are matched to columns purely by position: element 0 (qMasterFlag) fills
            ' column 0, element 1 (HistoryDate) fills column 1, and so on up to element 90
            ' (qAgentCode). Reordering the parameters or the columns without the other moves data
            ' silently where types are compatible, and raises a conversion error where they are
            ' not.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, AmortYTM, AccruedInterestSC, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, qInvType, BCC, CshMstAccruedValuation, PreAcqFC, GLPrefix, qAgentCode}
            ' Setting ItemArray writes every element in order. An element that is Nothing, such as
            ' a String argument passed as Nothing, is skipped, and that column keeps its default
            ' value instead of becoming DBNull. An array longer than the column count raises
            ' ArgumentException.
            rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow.ItemArray = columnValuesArray
            ' Adding happens only after the values are set, so constraint checks see the full row.
            ' A failure here leaves the filled row detached and never returned.
            Me.Rows.Add(rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            ' The returned row is the instance now in Rows, so later edits to it change the table
            ' directly.
            Return rowpvLorvoVexPositionMstHstGetBidHoldingSelectRow
        End Function
        
        ''' <summary>
        ''' Key lookup that returns the matching typed row, or Nothing when no row has these three
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            ' Rows.Find needs the table's primary key to be exactly these three columns in this
            ' order, and otherwise raises MissingPrimaryKeyException. Values must match exactly: a
            ' HistoryDate that carries a time of day will not find a row stored at midnight of the
            ' same day.
            Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure (columns and constraints) without its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to this
            ' class succeeds. Without that override the CType would raise InvalidCastException.
            Dim cln As pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable)
            ' InitVars runs on the clone so its cached column fields refer to the columns the
            ' clone holds. Without it, the clone's column properties could hand back handles that
            ' do not belong to the clone.
            cln.InitVars
            ' The caller gets a DataTable reference and must cast it back to use the typed
            ' members.
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new empty table of the same kind, as Clone
        ''' does above, so copies stay this typed subclass instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Uses the parameterless constructor, so the new instance gets whatever setup that
            ' constructor performs before the base class copies the schema into it.
            Return New pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
