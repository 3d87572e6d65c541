Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Linq
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvaaEqtBonusFreezeUnitTrnViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvaaEqtBonusFreezeUnitTrnViewRow)
            
            ''' <summary>
            ''' Gives typed access to the columns and rows of one DataTable that derives from
            ''' TypedTableBase and is nested in the DsProEqtBo DataSet. Each XxxColumn property
            ''' returns a DataColumn held in a private field, so callers can read or write row
            ''' values by column object rather than by a name string. Rows enter through two Add
            ''' overloads. One takes a ready-made row. The other gets a row from NewRow, sets 60
            ''' values by position through ItemArray, then adds it to Rows. Clone and CreateInstance
            ''' work as a pair so that a copy keeps the derived type and its column fields point at
            ''' its own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Add puts MaturityDate at index 11 of its value array as a Date, so this
                    ' column has to sit at ordinal 11. Indexing a row with the returned
                    ' DataColumn, as in row(MaturityDateColumn), skips the name lookup that
                    ' row("MaturityDate") needs. It also keeps working if the column's name
                    ' changes.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode is index 12 of the Add value array and is passed as a String. The
            ''' DataColumn returned belongs to this table instance only. Using it to index a row of
            ''' a cloned table throws ArgumentException, because each clone holds its own column
            ''' objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCode is index 13, a String. Like every XxxColumn property here, it returns the
            ''' same field on each call and does no lookup, so it costs nothing extra inside a loop
            ''' over Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' ParcelID is index 14, a String, and the last of the three String entries that follow
            ''' MaturityDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is index 15 and is passed as a Decimal. It starts the run of Decimal
            ''' amounts that goes up to CostFC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' CostSC is index 16 and CostFC is index 17, both Decimal. If the two entries were
            ''' swapped in the Add array, each value would land in the other's column with no
            ''' conversion error, because the types match. Nothing would signal the swap.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' CostFC is index 17, a Decimal, and sits just before the String Status entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Status is index 18, a String between the Decimal entries CostFC and BookValue. A
            ''' shift of one slot here would try to store a String in a Decimal column, or the other
            ''' way round, and throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue is index 19 and is passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue1Int is index 20. Add passes it as a Decimal, not as an Integer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueSC is index 21, a Decimal. MarketValueFC follows at 22.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueFC is index 22, a Decimal, right after MarketValueSC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC is index 23 and is passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' LastMarketValue is index 24, a Decimal. It is the last amount before the first
            ''' amount that comes with a debit and credit pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock is index 25, a Decimal. Its DR and CR Strings follow at 26 and
            ''' 27, so the three always occupy consecutive slots in the Add array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' The DR and CR columns hold Strings, not amounts. Each amount column sits next to its
            ''' own debit and credit pair, for example UnrealisedGainsStock with DRGainsStock and
            ''' CRGainsStock.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' DRGainsStock is index 26 and is passed as a String.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' CRGainsStock is index 27, a String. It closes the first amount, DR and CR triple.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg is index 28, a Decimal, followed by DRGainsExchg at 29 and
            ''' CRGainsExchg at 30. This is the same three-slot pattern as the stock gains at 25 to
            ''' 27.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' DRGainsExchg is index 29, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' CRGainsExchg is index 30, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' ValGains is index 31, a Decimal. It is the last Decimal before the run of Double
            ''' entries that starts at index 32.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double, unlike the
            ''' money columns, which are Decimal. Values in these five columns are binary floating
            ''' point. An equality test on them can fail on rounding, for example 0.1 + 0.2 is not
            ''' exactly 0.3. Compare them with a tolerance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    ' CheckValReturn is index 32, the first of five Double entries that fill
                    ' indexes 32 to 36.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' Ratio is index 33 and is passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' PriceCurr is index 34, a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseYTM is index 35, a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' ValueYTM is index 36, the last of the Double run. AccruedInterest at 37 goes back to
            ''' Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' AccruedInterest is index 37, a Decimal. DRAccruedInt at 38 and CRAccruedInt at 39
            ''' pair with it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' DRAccruedInt is index 38, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' CRAccruedInt is index 39, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' AmortAccreation is index 40, a Decimal. DRAmortAccre at 41 and CRAmortAccre at 42
            ''' pair with it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' DRAmortAccre is index 41, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' CRAmortAccre is index 42, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Diminution is index 43, a Decimal. With DRDiminution at 44 and CRDiminution at 45,
            ''' it forms the fifth and last amount, DR and CR triple.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' DRDiminution is index 44, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' CRDiminution is index 45, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' qBankAccNo is index 46, a String. It is the entry just before the Integer
            ''' CloseCycle.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' CloseCycle is the only Integer column. Passing Nothing for it through the Add
            ''' overload stores 0, not null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    ' CloseCycle is index 47 of the Add value array.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' LCD is index 48 and is passed as a Date. NCD follows at 49.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' NCD is index 49, a Date. Like LCD, it gets Date.MinValue from a caller that passes
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' BndCalc_c is index 50 and is passed as a Double, the same as the five at 32 to 36.
            ''' So the tolerance advice on CheckValReturn applies here too, even though this column
            ''' sits apart from that run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' ExFaceValue is index 51, a Decimal. It opens a run of four Decimal entries that ends
            ''' with PreAcqSC at 54.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcq is index 52, a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC is index 53, a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' PreAcqSC is index 54, a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' Expr4 is index 55 of the Add value array. Expr5 follows at 56.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpr4
                End Get
            End Property
            
            ''' <summary>
            ''' Expr4 is a Date and Expr5 is a String. Both are passed and stored like any other
            ''' column, in their fixed positions in the value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpr5
                End Get
            End Property
            
            ''' <summary>
            ''' TestValue is index 57 and is passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' DevCostFC is index 58, a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Freeze is index 59, the last of the 60 entries Add supplies. A value appended after
            ''' it goes at index 60 and shifts nothing before it. Columns that have no entry in the
            ''' array are not set by ItemArray and keep their defaults.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFreeze
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of property grids, so it does not show up as if it
            ''' were a field of the view.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them. So
                    ' this count can be higher than the number of rows still in effect.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(i) instead of table.Item(i). The cast is a direct
            ''' CType, so any row in Rows that is not a pvaaEqtBonusFreezeUnitTrnViewRow would throw
            ''' InvalidCastException here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvaaEqtBonusFreezeUnitTrnViewRow
                Get
                    ' An index outside 0 to Count minus 1 throws IndexOutOfRangeException. The
                    ' returned row may be in the Deleted state. Reading its current values then
                    ' throws DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pvaaEqtBonusFreezeUnitTrnViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events share one handler type. A single handler method can therefore be
            ''' attached to any of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowChanging As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
            ''' <summary>
            ''' Has the same handler type as the Changing event, so a handler written for one can be
            ''' attached to the other without change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowChanged As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
            ''' <summary>
            ''' Has the same handler type as the other three row events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowDeleting As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
            ''' <summary>
            ''' Last of the four row events, again with the shared handler type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowDeleted As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
            ''' <summary>
            ''' This overload adds a row built by the caller. The overload below builds the row from
            ''' one argument per column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvaaEqtBonusFreezeUnitTrnViewRow(ByVal row As pvaaEqtBonusFreezeUnitTrnViewRow)
                ' A row that already belongs to this table or another table is rejected with an
                ' exception. Pass a row from NewRow that has not been added yet.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every Decimal, Double, Integer and Date parameter is a value type. So this overload
            ''' can never leave those columns null. A caller passing Nothing gets zero, or
            ''' Date.MinValue for dates, stored as a real value. A row that needs a null in those
            ''' columns has to be built some other way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvaaEqtBonusFreezeUnitTrnViewRow( _
                        ByVal MsterID As String,  _
                        ByVal Fund As String,  _
                        ByVal Stock As String,  _
                        ByVal FreezeUnit As Decimal,  _
                        ByVal FreezeDate As Date,  _
                        ByVal KeyinDate As Date,  _
                        ByVal KeyInBy As String,  _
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
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal RefMarketValueFC As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal DRGainsStock As String,  _
                        ByVal CRGainsStock As String,  _
                        ByVal UnrealisedGainsExchg As Decimal,  _
                        ByVal DRGainsExchg As String,  _
                        ByVal CRGainsExchg As String,  _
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
                        ByVal CloseCycle As Integer,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal BndCalc_c As Double,  _
                        ByVal ExFaceValue As Decimal,  _
                        ByVal ExPreAcq As Decimal,  _
                        ByVal ExPreAcqSC As Decimal,  _
                        ByVal PreAcqSC As Decimal,  _
                        ByVal Expr4 As Date,  _
                        ByVal Expr5 As String,  _
                        ByVal TestValue As Decimal,  _
                        ByVal DevCostFC As Decimal,  _
                        ByVal Freeze As Decimal) As pvaaEqtBonusFreezeUnitTrnViewRow
                ' NewRow gives a detached row carrying this table's schema and column defaults. It
                ' joins the table only when Rows.Add runs further down.
                Dim rowpvaaEqtBonusFreezeUnitTrnViewRow As pvaaEqtBonusFreezeUnitTrnViewRow = CType(Me.NewRow,pvaaEqtBonusFreezeUnitTrnViewRow)
                ' The array is applied by position, not by name, so its order has to match the
                ' column ordinal order exactly. MaturityDate is the twelfth entry, so it lands in
                ' the column at ordinal 11. If a column is inserted, removed or reordered, every
                ' later value shifts one slot. Values then go into the wrong columns, or the
                ' conversion to a column's DataType fails and throws.
                Dim columnValuesArray() As Object = New Object() {MsterID, Fund, Stock, FreezeUnit, FreezeDate, KeyinDate, KeyInBy, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, Expr4, Expr5, TestValue, DevCostFC, Freeze}
                ' Setting ItemArray throws if the array holds more entries than the table has
                ' columns. A Nothing entry means no value was given, so that column keeps its
                ' default value instead of being set.
                rowpvaaEqtBonusFreezeUnitTrnViewRow.ItemArray = columnValuesArray
                ' The values are filled in while the row is still detached. Constraints are
                ' therefore checked once here, against the complete row, rather than column by
                ' column. If Add throws, the exception leaves before the Return, and the row is
                ' not in the table.
                Me.Rows.Add(rowpvaaEqtBonusFreezeUnitTrnViewRow)
                ' The row returned is the one now held in Rows. Values set through it later show
                ' up in the table without another Add call.
                Return rowpvaaEqtBonusFreezeUnitTrnViewRow
            End Function
            
            ''' <summary>
            ''' The result is typed as DataTable. Callers must CType it back to
            ''' pvaaEqtBonusFreezeUnitTrnViewDataTable to reach the typed column properties and Add
            ''' overloads.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema but no rows. It builds the copy through
                ' CreateInstance below, which is why the cast to the derived table type succeeds.
                Dim cln As pvaaEqtBonusFreezeUnitTrnViewDataTable = CType(MyBase.Clone,pvaaEqtBonusFreezeUnitTrnViewDataTable)
                ' The XxxColumn properties above read only the private column fields. This call is
                ' what makes the copy's fields refer to the copy's own columns. Without it, the
                ' copy's properties would not point at its own Columns collection.
                cln.InitVars
                ' cln is returned only after InitVars has run, so by the time a caller has it, its
                ' column properties already refer to its own columns.
                Return cln
            End Function
            
            ''' <summary>
            ''' Builds the table through its parameterless constructor. Any setup a copy needs
            ''' beyond that must come from the constructor or from the InitVars call that Clone
            ''' makes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy use this override to get an instance of the derived
                ' type. If it returned a plain DataTable, the CType in Clone would throw
                ' InvalidCastException.
                Return New pvaaEqtBonusFreezeUnitTrnViewDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
