' Gives named, typed access to individual columns of two row types inside a DataSet subclass, so
' calling code uses properties instead of string or column indexers. Each getter reads the row's
' own value through DataRow's indexer, using the column object held by the row's typed table
' field, and converts it with VB's CType. Each setter hands the value back to the same indexer,
' which applies the column's type rules and raises the table's column-change events. The
' sp_EodPriceCheck row caches its table in its constructor, which has to run before any of its
' properties are used. Of all the getters, only EQTSource turns a failed cast into a
' StrongTypingException; the rest let the conversion exception reach the caller as it is.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' None of the getters in this row class guard against DBNull. Reading a null Decimal,
        ''' Integer, Short, Double, Date or String column makes CType throw InvalidCastException.
        ''' Callers that can meet nulls should test the column first, for example with the row's
        ''' IsNull(column), before touching the property. DebuggerNonUserCode makes the debugger
        ''' step over these accessors when Just My Code is on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' CType here is a VB conversion, not a bare unbox. A stored Decimal 12.50 comes
                ' back as 12.50, while a boxed Double or Integer in the slot would be converted to
                ' Decimal instead of failing the way a direct unbox would.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestColumn),Decimal)
            End Get
            Set
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events. Between BeginEdit and EndEdit the value is held as the
                ' proposed version. If the column cannot store the value, the indexer throws
                ' instead of storing it.
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This String property and CRAccruedInt sit beside AccruedInterest, but nothing in these
        ''' accessors links them. Writing one never updates or checks the other two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' The string is returned as stored, with no trimming or defaulting. An empty
                ' string comes back empty, but DBNull throws InvalidCastException rather than
                ' yielding Nothing.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                ' Reads only its own column, so it may differ from, or be null while, its
                ' companion DRAccruedInt holds a value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' Returns the stored amount unrounded, so a Decimal stored as 1.2345 comes back
                ' with all four places kept.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                ' Plain String column read with the same DBNull behavior as the other String
                ' getters in this class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal column sitting with its own String companions DRDiminution and CRDiminution.
        ''' As with the other Decimal groups, writing here touches only this one column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                ' The value is read straight from the row, with no cross-check against Diminution
                ' or DRDiminution.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                ' The value is returned exactly as stored, so leading zeros or spaces in the
                ' column are kept.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qBankAccNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' The conversion to Short is range-checked. A boxed Integer 7 becomes Short 7, but
                ' a value such as 40000 throws OverflowException, because Short only spans -32768
                ' to 32767.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qIntSectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' Converting to Double can lose precision if the stored value is a Decimal. For
                ' example, Decimal 0.1 becomes the nearest Double, not exactly one tenth.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qRankColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                ' String getter. A DBNull column throws instead of returning an empty string.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BoardColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' VB's CType to Integer rounds a fractional source to the nearest even number, so
                ' a stored Double 2.5 would read as 2 and 3.5 as 4, instead of being truncated.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CloseCycleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' A stored DateTime comes back with its Kind kept. If the slot held a String,
                ' CType would parse it with the current culture, so the same text can give
                ' different dates on different machines.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                ' No order between LCD and NCD is enforced here. Each Date reads and writes its
                ' own column on its own.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.NCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                ' Double getter. NaN or infinity stored in the column passes through unchanged,
                ' because nothing here filters them.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BndCalc_cColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                ' Decimal amount returned unchanged. Only ExFaceValue's own column is touched,
                ' with no link to ExPreAcq or ExPreAcqSC.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                ' Reads the plain ExPreAcq column. The SC-suffixed variant below is a separate
                ' column with no conversion between the two in this code.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                ' Independent Decimal column. A caller that needs ExPreAcq and ExPreAcqSC to agree
                ' has to keep them in step itself.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                ' Decimal read. A DBNull in this column throws InvalidCastException, like every
                ' other getter in this class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                ' Plain Decimal column accessor with no rounding on read or write.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                ' String column returned as stored. An empty key and a missing key are different:
                ' only the empty one reads back without throwing.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                ' Despite the flag-like name, the Integer type imposes no 0 or 1 range. Any
                ' Integer value written here reads back unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                ' Double column. No relation to fRefPrice is computed or enforced in these
                ' accessors.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                ' The reference price is read on its own. Any arithmetic with fPriceMultiple is up
                ' to the caller and runs in Double precision.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' The setter takes a Short, so calls through this property cannot exceed -32768 to
                ' 32767. Values written straight through the indexer bypass that check, and
                ' reading them back can raise OverflowException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                ' Integer column read. A non-integral stored number would be rounded to even by
                ' CType rather than truncated.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                ' Double getter with no range check. Negative values, zero and NaN are all
                ' returned as stored.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                ' Decimal amount returned as stored. A negative value is passed through with its
                ' sign.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Date getter. DBNull throws, so callers need to check for null on rows where this
                ' date may be unset.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' String column read as stored, with no case or whitespace normalization.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                ' Double read through CType. The precision limits noted for qRank apply here as
                ' well.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterestSC() As Decimal
            Get
                ' The SC-suffixed Decimal column is separate from AccruedInterest. Neither
                ' accessor converts or copies between them.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccIntFx() As Decimal
            Get
                ' Decimal read with the same no-null-guard behavior as the rest of this class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAccIntFx() As String
            Get
                ' String companion of AccIntFx. Nothing here keeps DrAccIntFx, CrAccIntFx and
                ' AccIntFx consistent with each other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAccIntFx() As String
            Get
                ' Independent String column read.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreationSC() As Decimal
            Get
                ' Decimal column separate from AmortAccreation and AmortAccreFX. Each of the three
                ' reads its own slot.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreFX() As Decimal
            Get
                ' Decimal read. A boxed Double in the slot would be converted, and Double values
                ' beyond Decimal's range throw OverflowException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAmortAccreFX() As String
            Get
                ' String column accessor with the standard DBNull-throws behavior.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAmortAccreFX() As String
            Get
                ' Independent String column read and written without validation.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ECLTest() As Integer
            Get
                ' Integer column. Any Integer round-trips, and fractional sources are rounded to
                ' even by CType.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                ' The text is returned as stored. Nothing here restricts the column to a fixed set
                ' of values.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTax() As Decimal
            Get
                ' Decimal amount. The sign and scale are kept exactly as stored.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrWTHTax() As String
            Get
                ' String companion column, read on its own.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrWTHTax() As String
            Get
                ' String companion column, written on its own. Changing it does not touch WTHTax.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                ' String read with no trimming. Callers comparing it to fixed codes must allow for
                ' padding that is present in the data.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                ' Plain String column accessor.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                ' Integer column read through CType. DBNull throws InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                ' Decimal column separate from PreAcqSC and ExPreAcq. Each is stored and read on
                ' its own.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                ' Any length limit comes from the column, not from this property. A string longer
                ' than the column's MaxLength makes the indexer throw on assignment.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                ' Last column accessor of this row class. It is a String read with the same DBNull
                ' behavior as the others.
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
        Inherits DataRow
        
        ''' <summary>
        ''' Friend limits construction to this assembly. Rows are normally made by the table's
        ''' row-creation path, which supplies the DataRowBuilder that ties the row to its table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is set only after
            ' this call. The cast on the next line depends on that order.
            MyBase.New(rb)
            ' Caches the typed table once so each property can reach its column objects without a
            ' cast per access. If the row's table is not an sp_EodPriceCheckDataTable, the cast
            ' throws here and the row is never built.
            Me.tablesp_EodPriceCheck = CType(Me.Table,sp_EodPriceCheckDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Unlike EQTSource, this getter has no Try block. A DBNull stock code surfaces as
                ' a plain InvalidCastException from CType.
                Return CType(Me(Me.tablesp_EodPriceCheck.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheck.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                ' The Try wraps only InvalidCastException, which is what CType raises for DBNull.
                ' An OverflowException, for example from a stored Integer 40000, is not caught and
                ' reaches the caller unchanged.
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheck.EQTSourceColumn),Short)
                Catch e As InvalidCastException
                    ' The original exception is kept as InnerException, so its message still shows
                    ' what actually failed to convert.
                    Throw New StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' Short cannot hold DBNull, so this setter can never clear the column. Clearing it
                ' means assigning DBNull.Value through the row's indexer.
                Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
