' Strongly typed row accessors for two tables of the DsProGenBo DataSet, one with many position
' columns and one that carries stock price check results. Each property getter reads the row's
' value through the DataRow indexer, keyed by a column object held on the row's typed table, and
' converts it with CType. Each setter writes back through the same indexer, so DataRow's own
' conversion to the column type, its column events and its row state tracking all apply. The
' second row class caches its owning table in its constructor, and every accessor there reads
' columns through that cached reference. How DBNull is reported depends on the property, so
' callers must check nulls in the way each accessor expects.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' Each property in this class follows one pattern: the getter converts the stored
            ''' Object with CType and the setter assigns through the indexer. DebuggerNonUserCode
            ''' makes the debugger step over these bodies when Just My Code is on. GeneratedCode
            ''' records the tool that produced them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    ' CType on an Object goes through the VB runtime conversion to Decimal. A
                    ' stored 1250.50D comes back unchanged. A DBNull.Value raises
                    ' InvalidCastException straight to the caller, because this getter has no Try
                    ' block to wrap it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationColumn),Decimal)
                End Get
                Set
                    ' The DataRow indexer converts the value to the column's DataType and raises
                    ' ColumnChanging and ColumnChanged. It moves an Unchanged row to Modified, so
                    ' a later table update treats the row as changed.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    ' Converting DBNull to String with CType throws InvalidCastException, so an
                    ' empty database value does not come back as Nothing. Test the column with the
                    ' row's IsNull before reading it if the query can return nulls.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAmortAccreColumn),String)
                End Get
                Set
                    ' The value becomes the row's current version, and the original version is
                    ' kept until AcceptChanges. A RejectChanges call can therefore still restore
                    ' the value this setter overwrote.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAmortAccreColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    ' Option Strict Off lets a caller pass a Double here. For example, Diminution
                    ' = 0.1 converts the Double to 0.1D before the setter runs, and the Decimal is
                    ' what the indexer stores.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    ' Reading a column that holds DBNull throws InvalidCastException, as with the
                    ' other string accessors in this class.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRDiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRDiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' CType returns the stored string as it is. Nothing here trims, pads or checks
                    ' its length against the column, so any formatting rules must be enforced by
                    ' the caller.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qBankAccNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' Short holds -32768 to 32767. With Option Strict Off, an assignment such as
                    ' qIntSector = 40000 compiles. It then throws OverflowException while
                    ' converting at the call site, before this setter body is reached.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qIntSectorColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    ' Double columns come back as binary floating point. A rank of 0.1 is not
                    ' stored exactly, so comparing two computed ranks with = can fail where a
                    ' small tolerance would succeed.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qRankColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BoardColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    ' The Integer is returned as it is. Nothing here checks it against a range of
                    ' valid cycles.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CloseCycleColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' Date is a value type with no null form, so a DBNull in this column throws
                    ' InvalidCastException rather than returning a default date such as
                    ' Date.MinValue.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LCDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.NCDColumn),Date)
                End Get
                Set
                    ' The full Date is stored, including its time of day. Nothing in the setter
                    ' truncates it to midnight, so two values on the same calendar day are unequal
                    ' when their times differ.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.NCDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    ' This column is Double while the neighbouring amounts are Decimal. Mixing
                    ' them in VB arithmetic yields a Double, and Option Strict Off then narrows it
                    ' implicitly if the result is assigned back to a Decimal property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BndCalc_cColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    ' Decimal keeps base-ten digits exactly. A stored 100000.00D reads back as
                    ' 100000.00D with no rounding from this accessor.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExFaceValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    ' The getter does no arithmetic. Any relation between this amount and its SC
                    ' counterpart below is kept only by whatever code fills the row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    ' A DBNull here raises InvalidCastException at read time, so rows loaded from
                    ' queries that leave this amount empty cannot be read through this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    ' The stored Decimal is returned without rounding or scaling.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    ' Any Integer is accepted and returned. This accessor does not restrict the
                    ' value to 0 and 1 or to any other set of codes.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    ' A Double multiple times a Double price, for example 2.0 * 10.25 = 20.5,
                    ' stays Double. Storing that product in a Decimal property depends on the
                    ' implicit narrowing that Option Strict Off allows.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    ' Reading a DBNull reference price throws InvalidCastException instead of
                    ' yielding 0 or Double.NaN.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' The same Short range applies as for qIntSector. A call-site value of 32768
                    ' overflows before it reaches this setter.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    ' The flag is returned as a plain Integer with no mapping to named states.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    ' The Double is passed through without any unit conversion or rounding.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn),Decimal)
                End Get
                Set
                    ' This setter does not validate the value. Constraints such as AllowDBNull or
                    ' ReadOnly on the column are enforced by the DataRow indexer and raise from
                    ' there.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull value throws InvalidCastException because Date cannot hold null.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' The string is returned as stored. An empty column throws
                    ' InvalidCastException, as with every other string accessor in this class.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    ' This Double is kept apart from the Decimal amounts. Converting it to Decimal
                    ' for money arithmetic needs CDec or implicit conversion under Option Strict
                    ' Off.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterestSC() As Decimal
                Get
                    ' This getter reads through the row's typed-table field. That field must
                    ' already refer to the owning table, or every accessor in this class fails
                    ' with NullReferenceException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccIntFx() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrAccIntFx() As String
                Get
                    ' The string columns paired with amounts are independent columns. Setting one
                    ' does not change the amount or its partner.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrAccIntFx() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreationSC() As Decimal
                Get
                    ' A stored -12.34D reads back as -12.34D. Negative amounts pass through
                    ' unchanged, since nothing here enforces a sign.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrAmortAccreFX() As String
                Get
                    ' Only the value is assigned. Reading the column back before AcceptChanges
                    ' returns this new current version, not the original.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrAmortAccreFX() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ECLTest() As Integer
                Get
                    ' The Integer is returned as stored. The getter does not interpret it as a
                    ' pass or fail result.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    ' The string is returned as stored, with no check against a fixed list of
                    ' methods.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WTHTax() As Decimal
                Get
                    ' The Decimal is returned exactly. Any tax calculation happens elsewhere, not
                    ' in this accessor.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrWTHTax() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrWTHTax() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    ' Reading a DBNull value throws InvalidCastException, so the row must carry a
                    ' value here for this getter to succeed.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshMstAccruedValuation() As Integer
                Get
                    ' Despite its name, this column is an Integer. A value of 1 is returned as the
                    ' Integer 1 and is not converted to Boolean.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqFC() As Decimal
                Get
                    ' The getter converts the stored Object to Decimal. An amount arriving as
                    ' another numeric type is widened or narrowed by the VB runtime conversion.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLPrefix() As String
                Get
                    ' The prefix string is returned without trimming, so trailing spaces from a
                    ' fixed-width database column are kept.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    ' This is the last accessor in this class, and it follows the same pattern: a
                    ' DBNull value raises InvalidCastException, and the setter writes through the
                    ' indexer with DataRow's own checks.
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
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend, so only this assembly can call it. A DataRowBuilder
            ''' cannot be created by user code; it comes from the DataTable when the table builds a
            ''' new row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor must run first. It attaches the row to its table, and
                ' Me.Table cannot be read until it has done so.
                MyBase.New(rb)
                ' The typed table is cast once and cached so that accessors do not cast Me.Table
                ' on every read. The cast throws InvalidCastException if the row was built by a
                ' table that is not an sp_EodPriceCheckDataTable.
                Me.tablesp_EodPriceCheck = CType(Me.Table,sp_EodPriceCheckDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' This getter has no Try block, so a DBNull stock code raises
                    ' InvalidCastException instead of the StrongTypingException used by the three
                    ' properties below.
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
                    ' Only InvalidCastException is caught. Other exceptions from the indexer, such
                    ' as those for a column that is not in the table, pass through unwrapped.
                    Try 
                        Return CType(Me(Me.tablesp_EodPriceCheck.EQTSourceColumn),Short)
                    Catch e As System.InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception, so the
                        ' failed conversion can still be inspected when handling the
                        ' StrongTypingException.
                        Throw New System.Data.StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter has no Try block. A value the column cannot convert to Short
                    ' fails inside DataRow and surfaces as DataRow's own exception.
                    Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    Try 
                        ' A DBNull PassFlag surfaces as StrongTypingException, which callers can
                        ' catch separately from general cast failures.
                        Return CType(Me(Me.tablesp_EodPriceCheck.PassFlagColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodPriceCheck.PassFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Message() As String
                Get
                    Try 
                        ' The Message property wraps a DBNull read in StrongTypingException, the
                        ' same way EQTSource and PassFlag do.
                        Return CType(Me(Me.tablesp_EodPriceCheck.MessageColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodPriceCheck.MessageColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEQTSourceNull() As Boolean
                ' DataRow.IsNull returns True when the column holds DBNull.Value. Calling this
                ' before reading EQTSource lets callers avoid the StrongTypingException that the
                ' getter raises for such rows.
                Return Me.IsNull(Me.tablesp_EodPriceCheck.EQTSourceColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
