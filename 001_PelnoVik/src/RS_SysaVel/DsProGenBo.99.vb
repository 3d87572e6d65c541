' Typed, per-column access to rows of two result tables nested in the DsProGenBo DataSet. Each
' property reads its cell through the DataRow indexer, using the DataColumn object held by the
' row's typed table, and converts the boxed value with CType. Each setter writes the value back
' through the same indexer. The only shared state is the typed table reference each row holds.
' sp_EodPriceCheckRow fills that reference in its constructor, so the accessors work only once the
' row has been built from its own table. Option Strict Off relaxes implicit conversions in this
' file, but every accessor here converts explicitly with CType.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' AccruedInterest indexes the row with the column object kept on the typed table, so no
        ''' column-name lookup happens on each call. CType hands the boxed cell to the Visual Basic
        ''' runtime Decimal conversion. The getter has no DBNull guard: an empty cell throws
        ''' InvalidCastException straight to the caller, unlike EQTSource further down.
        ''' DebuggerNonUserCode makes the debugger step over this accessor, so breakpoints belong in
        ''' calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' Reads use the Default row version. Outside an edit that is the current value,
                ' but between BeginEdit and EndEdit it is the proposed value, so a caller that
                ' assigns and then reads sees its own uncommitted change. A deleted row throws
                ' DeletedRowInaccessibleException here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestColumn),Decimal)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's column-changing events
                ' and runs column checks such as ReadOnly. On an unchanged attached row it moves
                ' RowState to Modified. A value the column's DataType cannot store raises
                ' ArgumentException.
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAccruedInt and CRAccruedInt are String columns that follow the Decimal
        ''' AccruedInterest. The same Decimal-then-DR/CR-Strings grouping recurs for
        ''' AmortAccreation, Diminution, AccIntFx, AmortAccreFX and WTHTax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' CType to String returns the stored text unchanged, with no trimming. A DBNull
                ' cell throws InvalidCastException rather than yielding Nothing or an empty
                ' string.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this row ties CRAccruedInt to DRAccruedInt or to the amount. Any agreement
        ''' between the three holds only if the code filling the row provides it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The runtime Decimal conversion accepts more than a boxed Decimal. A boxed Double or
        ''' Integer converts, and numeric text such as "12.50" gives 12.5D under a culture using '.'
        ''' as the decimal separator. Non-numeric text throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DR String paired with AmortAccreation uses a shortened form of the amount's name, so
        ''' searching for the Decimal's full name will not find it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the CR String of the AmortAccreation group. Like the others it comes back
        ''' exactly as stored, and a DBNull cell throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is a Decimal, so sums over many rows carry no binary rounding, unlike the
        ''' Double columns such as qRank and Duration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the DR String of the Diminution group, read and written through the same typed
        ''' table reference as the amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the CR String of the Diminution group. Assigning it changes only this cell,
        ''' never the paired amount or DR value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is typed as String, so text such as "00123" keeps its leading zeros, which a
        ''' numeric column would drop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Conversion to Short throws OverflowException outside -32768 to 32767. If the cell held a
        ''' wider value such as 40000, this getter would fail even though the cell stores it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qRank reads as Double. A boxed Decimal in the cell converts with rounding to roughly 15
        ''' to 17 significant digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board comes back as plain text. Any comparison against it is case- and
        ''' whitespace-sensitive unless the caller normalises it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Integer rounds a fractional boxed value half to even rather than truncating, so
        ''' 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date conversion parses boxed text with the current culture. A DBNull cell throws
        ''' instead of returning a sentinel such as Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NCD follows the same Date rules as LCD. Nothing here orders the two dates against each
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As a Double column, BndCalc_c can hold NaN or Infinity, and both are read back without
        ''' error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExFaceValue is read like the other Decimal amounts: runtime conversion of the boxed
        ''' cell, and InvalidCastException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Apart from its name, nothing here links ExPreAcq to the ExPreAcqSC, PreAcqSC and
        ''' PreAcqFC columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExPreAcqSC is a separate Decimal cell. Changing it leaves ExPreAcq untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PreAcqSC is the unprefixed counterpart of ExPreAcqSC. Both are independent Decimal
        ''' cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TestValue uses the Decimal getter and setter pattern with no extra validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The key comes back exactly as stored. Nothing here trims it or folds its case before
        ''' callers match on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iMultiEvtFlag is typed Integer, not Boolean, so any integer comes back. Nothing
        ''' restricts it to 0 or 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fPriceMultiple is a Double. Combining it with the Decimal amounts in this row requires
        ''' an explicit conversion under Option Strict On elsewhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fRefPrice follows the Double rules of fPriceMultiple, including binary rounding of
        ''' values such as 0.1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iDelta is a signed Short, so negative values down to -32768 read back unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValFlag is an Integer. Its allowed values are not limited by this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Duration is a Double, read and written with no range checks here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityProfit is a Decimal amount with the usual DBNull-throws getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate follows the Date rules: culture-dependent parsing of boxed text, and
        ''' InvalidCastException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is plain text and comes back as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortYTM is a Double. Values such as 0.1 are held in binary approximation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterestSC is an independent Decimal cell. Assigning AccruedInterest does not
        ''' update it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterestSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This group's Dr/Cr spelling differs in case from the DR/CR groups above. Visual Basic
        ''' identifiers ignore case, so the difference only matters to text searches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccIntFx() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the Dr String paired with AccIntFx. It throws on DBNull like the other String
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAccIntFx() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the Cr String paired with AccIntFx, stored independently of its amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAccIntFx() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreationSC is a separate Decimal cell from AmortAccreation and AmortAccreFX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreationSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreFX is the amount of the last Dr/Cr group before ECLTest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the Dr String for AmortAccreFX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAmortAccreFX() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the Cr String for AmortAccreFX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAmortAccreFX() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ECLTest is an Integer. A fractional boxed value is rounded half to even by CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ECLTest() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValMethod returns the stored text with no check against a set of allowed values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WTHTax is the Decimal amount of the final Dr/Cr group in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the Dr String for WTHTax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrWTHTax() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the Cr String for WTHTax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrWTHTax() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qInvType is returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BCC is returned unchanged, and a DBNull cell throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CshMstAccruedValuation is typed Integer, so any integer in range reads back. Values
        ''' beyond plus or minus 2,147,483,647 throw OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PreAcqFC is a Decimal cell independent of PreAcqSC and ExPreAcq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GLPrefix is returned exactly as stored. Any concatenation with other codes happens in
        ''' callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qAgentCode is the last accessor of this row class and uses the same String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qAgentCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_EodPriceCheckRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This typed table reference is set once by the constructor and read by every accessor of
        ''' this row, so each call skips re-casting Me.Table.
        ''' </summary>
        Private tablesp_EodPriceCheck As sp_EodPriceCheckDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can build these rows. The table
        ''' supplies the DataRowBuilder when it creates a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it attaches the row to its table.
            ' Reading Me.Table before this line would give no table to cast.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table of another
            ' type. Such a row never gets a usable typed reference.
            Me.tablesp_EodPriceCheck = CType(Me.Table,sp_EodPriceCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Unlike EQTSource, qStockCode has no try block, so a DBNull cell surfaces as a
                ' raw InvalidCastException.
                Return CType(Me(Me.tablesp_EodPriceCheck.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheck.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                ' The try block catches only the cast failure. Any other exception from the
                ' indexer, such as reading a deleted row, passes through unchanged.
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheck.EQTSourceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the cast is rethrown as
                    ' StrongTypingException, a DataException, with the original kept as the inner
                    ' exception. Callers can therefore catch DataException for this column, but
                    ' not for qStockCode.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter has no matching try block, so conversion errors on assignment reach
                ' the caller as the indexer raises them.
                Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
