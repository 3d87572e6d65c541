' A typed DataTable whose rows are pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow objects,
' nested in the DsProGenBo DataSet, with columns named for cost, market value, gains, accrued
' interest, diminution and related figures. Each read-only ...Column property returns the
' DataColumn kept in its matching field, so callers can read and write cells by column object
' instead of by name string. Count and the Default Item indexer expose Rows with a typed cast, the
' four events pass the typed row to handlers, and
' AddpvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow appends a row that must already have been
' created by this table. Option Strict Off lets Object cell values convert implicitly at run time,
' so a type mismatch or a DBNull cell fails only when the converting line runs, not at compile
' time.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
        
        ''' <summary>
        ''' Every ...Column property below has the same shape. DebuggerNonUserCode makes the
        ''' debugger step over the getter when Just My Code is on, and the getter only returns a
        ''' field, so it does no lookup and is cheap inside a row loop. Passing the returned
        ''' DataColumn to a DataRow indexer, as in row(table.CostSCColumn), skips the by-name search
        ''' and the silent typo risk of row("CostSC").
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                ' The same DataColumn instance comes back on every call while the field is
                ' unchanged, so it can be held in a local before a loop. Reading row(CostSCColumn)
                ' on a null cell returns DBNull.Value rather than Nothing, so test
                ' row.IsNull(CostSCColumn) before converting the value.
                Return Me.columnCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
            Get
                ' row(CostFCColumn, DataRowVersion.Original) reads the value as it stood before an
                ' edit that has not been accepted, while the plain indexer reads the Current
                ' version. After AcceptChanges both calls give the same number.
                Return Me.columnCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
            Get
                ' Under Option Strict Off, Dim d As Decimal = row(DevCostFCColumn) compiles with
                ' no cast and converts at run time. A cell holding DBNull then throws
                ' InvalidCastException on that line, so guard the read with
                ' row.IsNull(DevCostFCColumn).
                Return Me.columnDevCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                ' DataTable.Select filters and DataView.RowFilter expressions parse column names
                ' from text and take no DataColumn object. Building such a filter from
                ' StatusColumn.ColumnName keeps the text in step with the column this property
                ' returns.
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
            Get
                ' When a stored value's type differs from the column's DataType, the row tries to
                ' convert it and throws ArgumentException if that fails. Check
                ' BookValueColumn.DataType before storing a value that came from outside the
                ' table.
                Return Me.columnBookValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
            Get
                ' Storing DBNull.Value into this column is rejected with NoNullAllowedException
                ' when its AllowDBNull is False. Read that setting from the returned column
                ' instead of assuming either value.
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
            Get
                ' Cells set through row(ExchgRateColumn) and other columns between BeginEdit and
                ' EndEdit are held as a Proposed version until EndEdit, and CancelEdit discards
                ' them. This lets several related cells change together or not at all.
                Return Me.columnExchgRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
            Get
                ' UnrealisedGainsStock, DRGainsStock and CRGainsStock form a three-column group,
                ' and the Exchg columns below repeat the pattern. DataTable.Compute takes the
                ' column name inside its aggregate text, as "SUM(" &
                ' UnrealisedGainsStockColumn.ColumnName & ")". It returns DBNull.Value when no
                ' rows match, so check for that before converting the result.
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIncomeColumn() As Global.System.Data.DataColumn
            Get
                ' The T-prefixed columns from TIncomeColumn down to TUnrealisedGainsExchgColumn
                ' are separate from unprefixed ones such as UnrealisedGainsStockColumn. Every
                ' property returns a plain DataColumn, so swapping one getter for the wrong one
                ' still compiles and the compiler cannot catch the mix-up.
                Return Me.columnTIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRealisedGain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRealisedGainFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTUnrealisedGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTUnrealisedGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
            Get
                ' AccruedInterest, DRAccruedInt and CRAccruedInt repeat the three-column pattern,
                ' and the AmortAccreation and Diminution groups below follow it as well. Code
                ' copied from one group to another must swap all three getters, because a leftover
                ' getter from the earlier group still compiles.
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
            Get
                ' Sorting by this column through a DataView needs the text form, as New
                ' DataView(table, "", qRankColumn.ColumnName & " ASC",
                ' DataViewRowState.CurrentRows). CurrentRows leaves out rows that are marked
                ' Deleted.
                Return Me.columnqRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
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
                ' A DataRow indexer given a DataColumn from a different table throws
                ' ArgumentException. Take this accessor from the same table instance the row
                ' belongs to, not from a copy made with Copy or Clone.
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
                ' row.HasVersion(DataRowVersion.Original) is False for a newly added row.
                ' Comparing old and new fRefPrice values through the Original version therefore
                ' works only for rows that were loaded or accepted earlier.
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
        Public ReadOnly Property FoFVColumn() As Global.System.Data.DataColumn
            Get
                ' Without an accessor like this, a caller must use Columns(name), which returns
                ' Nothing for an unknown name. A typo then fails later, at the first use of that
                ' Nothing.
                Return Me.columnFoFV
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) only hides Count from designer property grids and has no effect on code
        ''' that reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not been accepted. Take a
                ' table of five Unchanged rows and call Delete on two: Count still returns 5 until
                ' AcceptChanges removes them, and then it returns 3.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default makes table(i) shorthand for table.Item(i). A loop For i = 0 To table.Count - 1
        ''' stays in range, and on an empty table the upper bound is -1, so the loop runs zero times
        ''' and never touches Rows(0).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            Get
                ' Rows(index) is zero-based, and an index below zero or not below Count throws
                ' IndexOutOfRangeException. The CType cast throws InvalidCastException if the
                ' stored row is not a pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, so this
                ' never hands back a row of another type. A row that is marked Deleted but not yet
                ' accepted still sits in Rows and is returned here. Reading its current values
                ' then throws DeletedRowInaccessibleException, so check RowState first when
                ' deletions may be pending.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers get the typed row through
        ''' pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler, so they need no cast
        ''' from DataRow. In ADO.NET the Changing stage comes before the change takes effect, and an
        ''' exception thrown there leaves the row as it was.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanging As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' In ADO.NET the Changed stage comes after the new values are in place, so a handler reads
        ''' the row as updated rather than as it was.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanged As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' In ADO.NET the Deleting stage comes before the row is marked Deleted, so a handler can
        ''' still read its Current values. An exception thrown there stops the delete.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleting As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' By the Deleted stage the row's state is Deleted, so reading its values without
        ''' DataRowVersion.Original throws DeletedRowInaccessibleException. A row that was added and
        ''' then deleted before any AcceptChanges has no Original version, and asking for one throws
        ''' as well.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleted As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' The row passed in must come from this table's NewRow. DataRowCollection.Add throws
        ''' ArgumentNullException for Nothing, and ArgumentException for a row of another table or a
        ''' row already in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            ' Add checks constraints as it inserts. A duplicate key raises ConstraintException,
            ' and a null in a column whose AllowDBNull is False raises NoNullAllowedException, and
            ' in both cases the row stays out of Rows. On success the row's state becomes Added
            ' and Count grows by one.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
