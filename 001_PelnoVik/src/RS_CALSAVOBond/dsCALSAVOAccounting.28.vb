' Gives typed access to rows of two tables in the dsCALSAVOAccounting dataset: spRptDEWithDist
' rows, with Double columns and paired null-test and null-set methods, and fn_GetTrnAccGLCode
' rows, with String columns. Each typed getter reads the cell through the DataRow indexer, using a
' column object from the row's cached typed-table reference. It converts the value with CType and
' turns a failed conversion into a StrongTypingException that names the column. Setters write
' through the same indexer, so row state tracking, column constraints and column change events
' apply to every assignment. A column that may hold DBNull should be tested with its Is...Null
' method before it is read, and cleared with its Set...Null method.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class spRptDEWithDistRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads and writes UnitsReinvest as a Double. A DBNull cell cannot become a Double, so
        ''' reading one raises StrongTypingException rather than returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReinvest() As Double
            Get
                Try 
                    ' CType unboxes a stored Double directly, so a cell holding 250.75 returns
                    ' 250.75. On DBNull.Value it raises InvalidCastException, which the Catch
                    ' below rewraps.
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsReinvestColumn),Double)
                Catch e As InvalidCastException
                    ' The InvalidCastException is passed as the inner exception, so handlers can
                    ' still inspect the underlying conversion failure. Other exceptions from the
                    ' indexer are not caught and reach the caller unchanged, for example reading a
                    ' row already deleted from its table.
                    Throw New StrongTypingException("The value for column 'UnitsReinvest' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is typed Double, a caller that assigns Nothing stores 0.0, not
                ' DBNull. Use SetUnitsReinvestNull to empty the column instead.
                Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitsBonus keeps the same contract as UnitsReinvest. A cell holding 12.5 reads back as
        ''' 12.5, while a DBNull cell makes the getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsBonusColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitsBonus' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer moves an Unchanged row to Modified, so the row
                ' appears in GetChanges until AcceptChanges is called.
                Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed MngFee accessor. Reads fail with StrongTypingException on DBNull, so pair them
        ''' with IsMngFeeNull wherever the fee can be empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.MngFeeColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MngFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment raises the table's ColumnChanging and ColumnChanged events, so
                ' any handler attached there sees the new fee. If the column is read-only or
                ' rejects the value, the indexer throws here.
                Me(Me.tablespRptDEWithDist.MngFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrusteeFee follows the same read and write pattern as the other fee columns of this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Double
            Get
                Try 
                    ' Only InvalidCastException is translated. Any other failure of the indexer
                    ' propagates as raised.
                    Return CType(Me(Me.tablespRptDEWithDist.TrusteeFeeColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TrusteeFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExDistFeeAdj is a Double with no range check in either accessor, so negative adjustments
        ''' pass through as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDistFeeAdj() As Double
            Get
                Try 
                    ' A stored -3.2 is returned as -3.2. Sign and magnitude are neither altered
                    ' nor validated here.
                    Return CType(Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExDistFeeAdj' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RFee uses the same typed pattern. Nothing here restricts the value, so a Double such as
        ''' NaN written by a caller is stored as is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RFee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespRptDEWithDist.RFeeColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not clear a DBNull flag separately. Storing any Double replaces
                ' DBNull, and IsRFeeNull then returns False.
                Me(Me.tablespRptDEWithDist.RFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when qValDate holds DBNull. It checks the cell without converting it, so
        ''' unlike the typed getters it cannot raise StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqValDateNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.qValDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores System.Convert.DBNull, which is DBNull.Value, so IsqValDateNull returns True
        ''' afterwards. If the column does not allow nulls, the indexer throws instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqValDateNull()
            Me(Me.tablespRptDEWithDist.qValDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' qFundCode null test. Call it before reading the column's value whenever the source row
        ''' may leave the fund code empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clearing qFundCode marks an Unchanged row as Modified, the same as writing a real value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablespRptDEWithDist.qFundCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the DE cell holds DBNull. A stored 0 is a real value and gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDENull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.DEColumn)
        End Function
        
        ''' <summary>
        ''' After SetDENull, IsDENull returns True until some value is written to DE again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDENull()
            Me(Me.tablespRptDEWithDist.DEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests UDI for DBNull through DataRow.IsNull with the typed column object, so no lookup
        ''' by column name is involved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUDINull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UDIColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into UDI. Change events fire just as they do for ordinary assignments.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUDINull()
            Me(Me.tablespRptDEWithDist.UDIColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an empty YTDDE from a zero one. Zero returns False, DBNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYTDDENull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.YTDDEColumn)
        End Function
        
        ''' <summary>
        ''' Clears YTDDE. A later read of its value fails until a real value is stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYTDDENull()
            Me(Me.tablespRptDEWithDist.YTDDEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Fee holds DBNull. Callers summing fees should skip or default rows where this
        ''' is True, because reading the value throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.FeeColumn)
        End Function
        
        ''' <summary>
        ''' Sets Fee to DBNull. IsFeeNull reports True from then on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFeeNull()
            Me(Me.tablespRptDEWithDist.FeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' JournalFee null test. Like the other Is...Null methods it does not convert the value, so
        ''' it never throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJournalFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.JournalFeeColumn)
        End Function
        
        ''' <summary>
        ''' Clears JournalFee to DBNull and fires the same column change events as a normal write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJournalFeeNull()
            Me(Me.tablespRptDEWithDist.JournalFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DistAmt holds DBNull. A distribution amount of 0.0 counts as present and gives
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistAmtNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.DistAmtColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in DistAmt. If the column disallows nulls, this call throws rather than
        ''' leaving the row half-updated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistAmtNull()
            Me(Me.tablespRptDEWithDist.DistAmtColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' FundPrefix null test. It reads the cell through IsNull, so the column's type plays no
        ''' part here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundPrefixNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.FundPrefixColumn)
        End Function
        
        ''' <summary>
        ''' Empties FundPrefix by writing DBNull, which is different from storing an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundPrefixNull()
            Me(Me.tablespRptDEWithDist.FundPrefixColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull in FundDesc. A description that is an empty string still returns
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundDescNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.FundDescColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to FundDesc. After this call, IsFundDescNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundDescNull()
            Me(Me.tablespRptDEWithDist.FundDescColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TotalUnits null check. It lets a caller tell a missing total apart from a zero total
        ''' before reading the value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalUnitsNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.TotalUnitsColumn)
        End Function
        
        ''' <summary>
        ''' Clears TotalUnits. The row's state changes exactly as it would for a normal assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalUnitsNull()
            Me(Me.tablespRptDEWithDist.TotalUnitsColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when UnitsCreated holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsCreatedNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsCreatedColumn)
        End Function
        
        ''' <summary>
        ''' Sets UnitsCreated to DBNull. A subsequent IsUnitsCreatedNull call returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsCreatedNull()
            Me(Me.tablespRptDEWithDist.UnitsCreatedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when UnitsRedeem holds DBNull. A redeemed quantity of 0 gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsRedeemNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsRedeemColumn)
        End Function
        
        ''' <summary>
        ''' Clears UnitsRedeem by storing DBNull.Value through the indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsRedeemNull()
            Me(Me.tablespRptDEWithDist.UnitsRedeemColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' With UnitsReinvest set to 100.0 this returns False. After SetUnitsReinvestNull it
        ''' returns True, and the UnitsReinvest getter then throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsReinvestNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsReinvestColumn)
        End Function
        
        ''' <summary>
        ''' Use this to empty UnitsReinvest. Assigning Nothing through the UnitsReinvest property
        ''' stores 0.0 instead, because the property's type is Double.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsReinvestNull()
            Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the UnitsBonus getter. Check it first when the row may lack a bonus figure.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsBonusNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsBonusColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to UnitsBonus. Storing any Double later, including 0.0, makes
        ''' IsUnitsBonusNull return False again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsBonusNull()
            Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when MngFee holds DBNull, in which case reading MngFee would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.MngFeeColumn)
        End Function
        
        ''' <summary>
        ''' Clears MngFee. This is the way to record an absent fee rather than a zero fee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeeNull()
            Me(Me.tablespRptDEWithDist.MngFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TrusteeFee null test, paired with the TrusteeFee accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.TrusteeFeeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in TrusteeFee. An Unchanged row becomes Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeeNull()
            Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ExDistFeeAdj holds DBNull. Negative adjustments are real values and give
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExDistFeeAdjNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.ExDistFeeAdjColumn)
        End Function
        
        ''' <summary>
        ''' Empties ExDistFeeAdj so that IsExDistFeeAdjNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExDistFeeAdjNull()
            Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RFee null test. Check it before reading RFee when the fee may be absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptDEWithDist.RFeeColumn)
        End Function
        
        ''' <summary>
        ''' Clears RFee. A read through the RFee property then raises StrongTypingException until a
        ''' value is stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRFeeNull()
            Me(Me.tablespRptDEWithDist.RFeeColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fn_GetTrnAccGLCodeRow
        Inherits DataRow
        
        ''' <summary>
        ''' Builds a row for fn_GetTrnAccGLCode from the DataRowBuilder that the owning table
        ''' supplies. Being Friend, it can only be called from within this assembly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to its table. That is what gives Me.Table a value
            ' on the next line.
            MyBase.New(rb)
            ' Caches the typed table so each accessor reaches its column objects without recasting
            ' Me.Table. The CType throws InvalidCastException if the builder came from a table of
            ' another type.
            Me.tablefn_GetTrnAccGLCode = CType(Me.Table,fn_GetTrnAccGLCodeDataTable)
        End Sub
        
        ''' <summary>
        ''' qAssestAccType is text. CType cannot turn DBNull into a String, so a DBNull cell raises
        ''' StrongTypingException instead of returning Nothing or an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssestAccType() As String
            Get
                Try 
                    ' A cell holding a String is returned as stored, without trimming or other
                    ' conversion.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssestAccType' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranSCControl uses the same String pattern. Empty text is a valid value, while
        ''' DBNull makes the getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranSCControl() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranSCControl' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranSCNetProceed follows the same contract as the other text columns of this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranSCNetProceed() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn),String)
                Catch e As InvalidCastException
                    ' The message is only split across source lines. The concatenated text matches
                    ' the form of the single-line messages.
                    Throw New StrongTypingException("The value for column 'Acc_TranSCNetProceed' in table 'fn_GetTrnAccGLCode' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for Acc_TranProceed. Reads of a DBNull cell end in StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranProceed() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranProceed' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranCapital is read and written as String, with the same DBNull handling as its
        ''' neighbours.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranCapital() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranCapital' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranTI follows the same pattern. The setter writes through the indexer, so
        ''' constraints on the column are enforced on assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranTI() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranTI' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranGain is a plain String accessor with DBNull translated to StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranGain' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranAmortAccre uses the same String pattern. The wrapped message names the column to
        ''' make failures traceable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranAmortAccre' in table 'fn_GetTrnAccGLCode' is DBNull.", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranPreAcq is read as String. Only the InvalidCastException from the conversion is
        ''' rewrapped.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranPreAcq() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranPreAcq' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranExpenses is the same typed String access over its column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranExpenses' in table 'fn_GetTrnAccGLCode' is DBNull.", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranFXGnL is a String accessor. Assignments mark an Unchanged row as Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranFXGnL() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranFXGnL' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranDbCust is read and written as String through the cached table's column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranDbCust() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranDbCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acc_TranCrCust follows the same contract as Acc_TranDbCust.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranCrCust() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_TranCrCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when qAssestAccType holds DBNull. Testing it first avoids the
        ''' StrongTypingException that the qAssestAccType getter raises for that case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssestAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
