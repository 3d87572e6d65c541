' Gives typed access to the cells of one row of a table inside the DsProGenBo dataset, so callers
' read and write Double, Decimal, String, Short, Integer and Date values instead of raw Object.
' Every property finds its DataColumn through the row's table reference and goes through the
' DataRow indexer. Reads therefore see the default row version, which is the proposed value during
' BeginEdit and the current value otherwise. Writes pass through the table's type conversion,
' constraint checks and ColumnChanging/ColumnChanged events. One group of getters turns a failed
' cast on a null cell into a StrongTypingException that names the column, while the others let the
' raw cast error escape. The Is...Null and Set...Null methods let callers test for DBNull before
' reading and clear a cell without supplying a typed value; with Option Strict Off, narrowing
' conversions at call sites compile and are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            Inherits DataRow
            
            ''' <summary>
            ''' Indexes the row by the DataColumn object rather than by column name, so no name
            ''' lookup happens on each access. There is no Try around the cast, so a DBNull cell
            ''' makes CType raise a plain InvalidCastException, not a StrongTypingException.
            ''' DebuggerNonUserCode makes the debugger step over the accessor, and GeneratedCode
            ''' marks it as tool output.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    ' Worked case: if the cell holds a boxed Double 101.25, CType unboxes it and
                    ' returns 101.25. If the cell holds DBNull, the conversion to Double has no
                    ' value to produce and throws.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn),Double)
                End Get
                Set
                    ' The Double is boxed and handed to the DataRow indexer, which converts it to
                    ' the column's DataType, checks constraints and raises the column-change
                    ' events. On a row in the Deleted state, the indexer throws
                    ' DeletedRowInaccessibleException instead of storing the value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded shape as PriceCurr. Double is binary floating point, so sums such as
            ''' 0.1 + 0.2 come back as 0.30000000000000004. Compare values read here with a
            ''' tolerance, not with equality.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A separate cell from PurchaseYTM. Nothing in this class keeps the two in step, so
            ''' writing one leaves the other untouched.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The first of the guarded getters. A read of a DBNull cell surfaces as
            ''' StrongTypingException, so callers that catch that type can tell "column is null"
            ''' apart from other failures.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' The Try encloses only the indexer read and the cast. The one failure it
                    ' expects is CType refusing to turn DBNull into Decimal.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The original InvalidCastException is passed as the inner exception, so
                        ' the first failure and its stack stay visible. The message joins two
                        ' literals with &. The split falls inside the table name, and the
                        ' concatenation restores the name whole.
                        Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter has no guard. Assigning Nothing to this Decimal property stores
                    ' 0D, not DBNull, because Nothing for a value type is its default. Use
                    ' SetAccruedInterestNull to clear the cell.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The DR/CR string columns sit beside AccruedInterest, AmortAccreation and Diminution,
            ''' but each is an independent cell. No code here derives them from the amount or checks
            ''' them against it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded like AccruedInterest. Calling IsAmortAccreationNull first avoids using the
            ''' StrongTypingException as ordinary control flow when the cell may be empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The message names the column and table so that a caller's log shows
                        ' which cell was DBNull without inspecting the row. The inner exception
                        ' keeps the cast error.
                        Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetFWDHoldingF"& _ 
                                "orMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with AccruedInterest, writing Nothing here stores 0D. Only
                    ' SetAmortAccreationNull puts DBNull back into the cell.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unguarded string cell. A failed read surfaces as the cast's own exception rather
            ''' than the StrongTypingException used by the amount column beside it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Diminution is Decimal like AccruedInterest but has no Try. A DBNull cell raises
            ''' InvalidCastException directly, so exception handlers written for the guarded amounts
            ''' will not catch this one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRDiminution and CRDiminution follow the same unguarded string pattern as the other
            ''' DR/CR columns. Each read returns whatever text the cell holds, with no trimming or
            ''' validation.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A plain string pass-through. Any text the column's constraints accept can be stored;
            ''' this class applies no format check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short holds -32768 to 32767. With Option Strict Off, a caller passing an Integer
            ''' 40000 compiles, but the implicit narrowing throws OverflowException before the
            ''' setter runs. Likewise, if the cell holds an out-of-range number, CType in the getter
            ''' fails instead of wrapping.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned as Double, so a whole-number value such as 3 comes back as 3.0. Equality
            ''' tests against other Double values carry the usual floating-point caveats.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unguarded string read. A DBNull cell makes the cast fail, and nothing here offers
            ''' a null test for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer is 32-bit, from -2147483648 to 2147483647. A Long above that range passed
            ''' here with Option Strict Off throws OverflowException at the call site.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VB Date is System.DateTime. A DBNull cell makes the cast throw, and assigning
            ''' Nothing stores the default DateTime value rather than DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written independently of LCD. This class enforces no ordering between the
            ''' two dates, so any check that one precedes the other belongs to the caller.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unguarded Double cell. Its name is kept as the column name, since the indexer
            ''' lookup goes through the column object and not through text.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue and the three acquisition columns below are Decimal, which stores
            ''' base-10 digits exactly. 0.1D + 0.2D gives exactly 0.3D, unlike the Double columns in
            ''' this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal arithmetic on values read here can still throw OverflowException past
            ''' roughly 7.9E28. That limit is far above ordinary amounts, but it applies to sums
            ''' built from these getters.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC and PreAcqSC are separate cells. Updating one does not change the other,
            ''' and no total is kept between them in this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unguarded Decimal pass-through. Reading a DBNull cell throws InvalidCastException
            ''' from CType.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A string key stored as given. The row does not check it against any other table,
            ''' even if the dataset defines a relation elsewhere.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Any Integer is accepted, because the setter validates no flag values. Which numbers
            ''' are meaningful is decided by the code that reads the flag.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple and fRefPrice are independent Double cells. No product or ratio of
            ''' the two is computed or cached in this row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short range applies, -32768 to 32767. As with qIntSector, out-of-range Integer
            ''' arguments fail with OverflowException during the implicit conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A plain Integer cell with no range check here. Constraints, if any, come from the
            ''' DataColumn when the indexer stores the value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unguarded Double. Reading a DBNull cell throws, so check IsNull on the column
            ''' before reading rows that may lack a value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps exact cents, so 1234.56D stays 1234.56D. It is read and written
            ''' without the StrongTypingException guard.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This starts the second group of guarded getters, which runs from StockCurrency down
            ''' to qVoucherID. A DBNull cell in any of them yields a StrongTypingException that
            ''' names the column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    ' For a String target, the catch still expects only InvalidCastException. Any
                    ' other exception type raised by the read passes through unwrapped.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFor"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsqCPCodeNull at the end of the class tests this cell for DBNull, so callers can
            ''' skip the read instead of catching the StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMaturity"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded the same way. The stored text is returned exactly as held, with no parsing
            ''' into separate parts.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyPair() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFor"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A guarded string read. A DBNull cell raises a StrongTypingException whose message
            ''' names qDerType.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatur"& _ 
                                "ity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the other Double properties, FixingPrice is wrapped in Try. A DBNull cell
            ''' here gives StrongTypingException, while the same condition in PriceCurr gives
            ''' InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixingPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FixingPrice' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The catch handles only InvalidCastException. If the cell holds a number outside the
            ''' Short range, CType raises OverflowException, which is not caught and reaches the
            ''' caller unwrapped.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iCalcMethod() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'iCalcMethod' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A guarded string read. The message text splits the table name at a different point
            ''' than the other guards do, but the joined result is the same table name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMaturit"& _ 
                                "y' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded. Writing Nothing to this String property hands Nothing to the DataRow
            ''' indexer, and how the cell stores it then depends on the column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReferenceNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ReferenceNo' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMat"& _ 
                                "urity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The last guarded getter in this row class. It follows the same
            ''' Try/Catch/StrongTypingException pattern as StockCurrency.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qVoucherID' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull(DataColumn) returns True when the cell holds DBNull. For a row filled
            ''' from a query where AccruedInterest came back NULL, this returns True, and the getter
            ''' would have thrown StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' Clears the cell without a Decimal value. After this call, IsAccruedInterestNull
            ''' returns True until a number is assigned again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                ' System.Convert.DBNull is the DBNull.Value singleton. If the column disallows
                ' DBNull, the indexer throws NoNullAllowedException instead of clearing the cell.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading AmortAccreation. When it returns True, the getter would
            ''' throw StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                ' Stores DBNull through the same indexer as the typed setter, so column-change
                ' events fire and the row's state moves to Modified for an unchanged row.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True for a DBNull StockCurrency cell. It does not treat an empty string as
            ''' null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' After this call, reading StockCurrency throws StrongTypingException until a
                ' string is assigned again.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                ' Checks the qCPCode cell for DBNull through the column object. The result says
                ' whether the guarded getter can be read without an exception.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
