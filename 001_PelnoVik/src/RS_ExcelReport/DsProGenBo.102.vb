' Exposes the columns of two typed data tables as strongly typed properties on their DataRow
' subclasses, so report code reads and writes cells through named members instead of indexing by
' column and casting by hand. Each getter looks up the column object held by the row's cached
' table reference, reads the cell through the DataRow indexer and converts the boxed value to the
' property type. Each setter writes the value back through the same indexer, leaving type
' validation and change tracking to the DataTable. StockName and StockCurrency are the only
' columns here with IsNull/SetNull members and a guarded getter, so only those two report an empty
' cell with a descriptive exception. The second row class fills its table reference in its
' constructor, which must run before any of its properties are read.
Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode marks this accessor as non-user code, so with Just My Code enabled
        ''' the debugger steps over it and a failing conversion surfaces at the calling report code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' With Option Strict Off, CType from the boxed cell goes through the Visual Basic
                ' runtime conversion. A DBNull cell therefore throws InvalidCastException here,
                ' and this column has no null-check members, so callers reading rows where it may
                ' be empty must test the row's IsNull with the column first.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                ' The DataRow indexer setter checks the value against the column's DataType and
                ' raises the table's column-changing events. On a row already in the table, it
                ' also moves an Unchanged row to Modified until AcceptChanges is called.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsExchg and CRGainsExchg are String columns paired with the Decimal
        ''' UnrealisedGainsExchg. They are read and written independently, and the row keeps no rule
        ''' linking their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                ' Visual Basic's string conversion does not turn DBNull into Nothing or an empty
                ' string; it throws InvalidCastException, so an empty cell fails here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRGainsExchg follows the same unguarded String pattern as DRGainsExchg, so the same
        ''' DBNull rule applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TIncome, TRealisedGain, TRealisedGainFX and the two TUnrealisedGains members are
        ''' separate Decimal cells. No member of this row derives one from another, so any totals
        ''' across them are computed by the code that reads the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                ' Because Option Strict is Off, a caller may assign a Double to this Decimal
                ' property. The conversion runs at the call site and rounds to 15 significant
                ' digits, so assigning the Double 0.1 stores exactly Decimal 0.1.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-ten amounts exact. Adding 0.1 ten times to this value yields exactly
        ''' 1.0, unlike the Double columns further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TRealisedGainFX is a separate cell from TRealisedGain, and a change to one does not
        ''' touch the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes share one column object, so getter and setter can never address
        ''' different cells of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TUnrealisedGainsExchg is distinct from the untotalled UnrealisedGainsExchg above, even
        ''' though both are Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is a plain Decimal cell with no computed value behind it; whatever was loaded
        ''' or last assigned is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn begins a run of Double columns. Their values carry binary floating-point
        ''' precision, so comparisons on them should allow a tolerance; for example, 0.1 + 0.2 read
        ''' back as Double does not equal 0.3 exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn),Double)
            End Get
            Set
                ' Assigning Double.NaN or an infinity is accepted by a Double column, and later
                ' reads return that value unchanged.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ratio is stored as given. The row does not compute it from PriceCurr or any other
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceCurr, PurchaseYTM and ValueYTM are independent Double cells. Nothing here keeps
        ''' them consistent with each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest returns to Decimal precision. Its String companions DRAccruedInt and
        ''' CRAccruedInt follow, mirroring the GainsExchg trio above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other DR/CR members, this String getter has no DBNull guard, so a blank value
        ''' must be stored as a string for reads to succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreation is paired with DRAmortAccre and CRAmortAccre, using the same
        ''' Decimal-plus-two-Strings layout as the other groups. The names are used exactly as the
        ''' columns define them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution, DRDiminution and CRDiminution complete the last of these
        ''' Decimal-plus-two-Strings groups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is held as a String, so leading zeros or separators in the value are kept
        ''' exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qIntSector is Short. The runtime ToShort conversion unboxes a Short cell directly, so a
        ''' stored 12 reads back as 12, while DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qIntSectorColumn),Short)
            End Get
            Set
                ' With Option Strict Off, a caller may pass an Integer here. The narrowing happens
                ' at the call site, so 300 is stored as 300, but 40000 throws OverflowException
                ' before this setter runs.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qRank is Double, not an integer type, so fractional ranks such as 2.5 survive a round
        ''' trip through the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board is an unguarded String column; the empty-cell rule above applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseCycle is Integer. The row applies no range check, so any Integer value is accepted
        ''' and returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' Unboxing through the runtime ToInteger conversion means a DBNull cell throws
                ' InvalidCastException rather than yielding 0.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LCD and NCD are Date columns. An empty cell throws instead of returning a sentinel such
        ''' as Date.MinValue, so callers needing a default must check IsNull themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' The runtime ToDate conversion returns the stored DateTime including its time
                ' part. A value loaded with a time of day keeps that time on reads.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BndCalc_c is read and written as a Double, using the same pattern and DBNull behaviour
        ''' as the other Double columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExFaceValue, ExPreAcq, ExPreAcqSC and PreAcqSC are four independent Decimal cells. The
        ''' row does not derive ExPreAcqSC from the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TestValue is an ordinary Decimal column. Its value is whatever was loaded or assigned,
        ''' not something computed by this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' vaHedgeTagKey is a String key column, unguarded against DBNull like the other String
        ''' members outside the Stock pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iMultiEvtFlag is an Integer rather than a Boolean, so values other than 0 and 1 pass
        ''' through unchanged and their meaning is left to the reading code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fPriceMultiple and fRefPrice are Double. Any product such as price times multiple is
        ''' computed outside this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iDelta is Short, so the same call-site narrowing rule applies: an assigned Integer
        ''' outside -32768 to 32767 raises OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValFlag is an unchecked Integer, in the same way as iMultiEvtFlag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Duration uses Double precision, while the neighbouring MaturityProfit uses Decimal.
        ''' Mixing the two in arithmetic requires an explicit conversion under strict typing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInBy are a Date and a String. Setting them through these properties
        ''' records whatever the caller passes, and the row adds no timestamp of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the columns above, StockName turns a failed read into a StrongTypingException
        ''' naming the column and table. Callers expecting blank names should test IsStockNameNull
        ''' before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                ' The Try covers only the cell read and cast. Only InvalidCastException is
                ' translated; any other exception propagates unchanged.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception is passed as the inner exception, so its conversion
                    ' message and stack trace remain available to whoever handles the
                    ' StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetEqtImpairmentHoldi"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a string replaces any DBNull, after which IsStockNameNull returns
                ' False. SetStockNameNull is the member that puts DBNull back.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency uses the same guarded getter as StockName. A DBNull cell surfaces as
        ''' StrongTypingException, not as a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed per column, which lets a log line identify
                    ' StockCurrency without inspecting the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetEqtImpairme"& _ 
                            "ntHolding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull checks the current value of the column object, returning True only for
        ''' DBNull. An empty string counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' Convert.DBNull is the DBNull.Value instance. After this call, IsStockNameNull
            ' returns True and the StockName getter throws StrongTypingException until a string is
            ' assigned again.
            Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair this check with the StockCurrency getter: reading only when it returns False avoids
        ''' the StrongTypingException path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' Storing DBNull goes through the same indexer as the setter, so it raises the same
            ' column-change events and marks an Unchanged row as Modified.
            Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor takes the DataRowBuilder that the owning table supplies when it creates
        ''' rows, and it is Friend so outside code obtains rows through the table's NewRow rather
        ''' than New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New binds the row to its table. Me.Table is only available after this call,
            ' so it must come before the cast below.
            MyBase.New(rb)
            ' The typed table is cast once and cached so that every property reaches its column
            ' objects without repeating the cast. If the builder's table were a different type,
            ' this CType would throw InvalidCastException and no row would be created.
            Me.tablepLorvoVexPositionTranSettMasterDetailSelect = CType(Me.Table,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' qEventTrxID reads through the table reference cached by the constructor, so it depends
        ''' on that constructor having run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' This column has no IsNull/SetNull members, so a DBNull cell throws
                ' InvalidCastException from this conversion.
                Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qEventTrxIDColumn),String)
            End Get
            Set
                ' Writing here uses the same DataRow indexer as the other row class, so column
                ' validation and RowState tracking behave the same way.
                Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qEventTrxIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
