' Wraps two kinds of DataSet rows in strongly typed accessors, so callers read and write columns
' as Double or String instead of raw Object cells. Each typed getter converts the cell with CType.
' When the cell holds DBNull, that conversion throws InvalidCastException, and the getter turns it
' into a StrongTypingException that names the column and table. Each setter writes straight
' through the row indexer. The Is...Null and Set...Null pairs let callers test and clear nullable
' columns, so a caller should check IsXNull before reading any property whose column may hold
' DBNull. The second row class keeps its owning typed table from its constructor, and every
' accessor finds its DataColumn through that stored table. Option Strict Off allows implicit
' narrowing and late-bound conversions in this file.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spRptDEWithDistRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The debugger attribute lets Just My Code step over this accessor. The column is looked
        ''' up by its DataColumn object held on the typed table, not by its name, so renaming the
        ''' column's caption or name does not change which cell is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReinvest() As Double
            Get
                ' Only InvalidCastException is caught. Any other failure from the indexer, such as
                ' DeletedRowInaccessibleException when the row has been deleted, passes through
                ' unchanged.
                Try 
                    ' Example: a cell holding a boxed 3.25 returns 3.25. A cell holding
                    ' DBNull.Value makes CType throw InvalidCastException, which the Catch below
                    ' handles.
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsReinvestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The conversion exception is kept as InnerException, so its own message stays
                    ' available. Any InvalidCastException raised here gets this DBNull wording,
                    ' whatever the actual cause.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReinvest' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double is boxed into the cell. Assigning a value replaces an earlier DBNull,
                ' so IsUnitsReinvestNull returns False afterwards. The DataRow raises its
                ' column-change events, and it moves an attached Unchanged row to Modified.
                Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read-convert-or-throw pattern as UnitsReinvest. Callers that may meet a
        ''' null UnitsBonus should test IsUnitsBonusNull first rather than catch the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Double
            Get
                Try 
                    ' Example: after SetUnitsBonusNull, this read throws StrongTypingException
                    ' instead of returning 0. A null is never silently reported as zero.
                    Return CType(Me(Me.tablespRptDEWithDist.UnitsBonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the property type is the value type Double, this setter cannot store a
                ' null. SetUnitsBonusNull is the only way shown to clear the cell.
                Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the MngFee cell as Double. A real 0 and a missing value stay distinct: 0 returns
        ''' 0, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Double
            Get
                Try 
                    ' CType from Object goes through the Visual Basic runtime conversion. That
                    ' conversion accepts any value it can turn into a Double, but it fails on
                    ' DBNull, which is what routes nulls into the Catch.
                    Return CType(Me(Me.tablespRptDEWithDist.MngFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the fee unchanged. No rounding or range check happens here, so any
                ' constraint comes only from the DataColumn's own settings.
                Me(Me.tablespRptDEWithDist.MngFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrusteeFee uses the same pattern. IsTrusteeFeeNull returns False for a stored 0.0, so
        ''' zero and null must be handled as separate cases by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Double
            Get
                Try 
                    ' Example: a cell holding 150.0 returns 150.0. After SetTrusteeFeeNull, the
                    ' same read lands in the Catch below.
                    Return CType(Me(Me.tablespRptDEWithDist.TrusteeFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' Re-throwing as StrongTypingException gives callers one exception type for
                    ' every null-column read across these row classes.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here undoes an earlier SetTrusteeFeeNull. Afterwards IsTrusteeFeeNull
                ' returns False, and the getter returns the new value.
                Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExDistFeeAdj is read as Double in the same way. A negative adjustment such as -12.5 is
        ''' returned as stored, because the getter applies no sign or range check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDistFeeAdj() As Double
            Get
                Try 
                    ' The conversion is the only step that can fail for a present value. For a
                    ' DBNull cell, control moves to the Catch.
                    Return CType(Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExDistFeeAdj' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the adjustment straight into the row. If the row is inside BeginEdit, the
                ' change stays proposed until EndEdit or CancelEdit.
                Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RFee is read as Double in the same way. Check IsRFeeNull first when the column can be
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RFee() As Double
            Get
                Try 
                    ' Example: a stored 7.75 returns 7.75. A DBNull cell makes CType throw, and
                    ' the Catch reports it with this column's name.
                    Return CType(Me(Me.tablespRptDEWithDist.RFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFee' in table 'spRptDEWithDist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the value into the RFee cell. The row's column-change events run before
                ' and after the write.
                Me(Me.tablespRptDEWithDist.RFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqValDateNull() As Boolean
            ' DataRow.IsNull compares the cell with DBNull and performs no conversion, so it does
            ' not throw for a null cell. Calling it is how a caller decides whether a typed read
            ' will succeed.
            Return Me.IsNull(Me.tablespRptDEWithDist.qValDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqValDateNull()
            ' Convert.DBNull is the same object as DBNull.Value. The write can throw
            ' NoNullAllowedException if the column has AllowDBNull set to False.
            Me(Me.tablespRptDEWithDist.qValDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            ' Returns True only when the qFundCode cell holds DBNull. An empty string counts as a
            ' value and gives False.
            Return Me.IsNull(Me.tablespRptDEWithDist.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Clears qFundCode to DBNull. After this, IsqFundCodeNull returns True until a value
            ' is assigned again.
            Me(Me.tablespRptDEWithDist.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDENull() As Boolean
            ' Example: after SetDENull, this returns True. It becomes False again once any value
            ' is written to the DE column.
            Return Me.IsNull(Me.tablespRptDEWithDist.DEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDENull()
            ' Clearing a cell is a normal edit. On an attached Unchanged row it sets RowState to
            ' Modified, so the null is included when changes are saved.
            Me(Me.tablespRptDEWithDist.DEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUDINull() As Boolean
            ' Tests the UDI cell against DBNull only. It reads the same current version of the
            ' cell that the indexer would read.
            Return Me.IsNull(Me.tablespRptDEWithDist.UDIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUDINull()
            ' Marks UDI as missing by storing DBNull rather than a default such as 0.
            Me(Me.tablespRptDEWithDist.UDIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYTDDENull() As Boolean
            ' Returns True when YTDDE is empty. Callers use this result to choose between reading
            ' the value and treating the cell as absent.
            Return Me.IsNull(Me.tablespRptDEWithDist.YTDDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYTDDENull()
            ' Stores DBNull in YTDDE. Like the other Set...Null methods, it goes through the row
            ' indexer, so column constraints and events still apply.
            Me(Me.tablespRptDEWithDist.YTDDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFeeNull() As Boolean
            ' Checks the Fee cell for DBNull without reading it as a typed value.
            Return Me.IsNull(Me.tablespRptDEWithDist.FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFeeNull()
            ' Clears Fee. This is the only way shown here to put a null into this column.
            Me(Me.tablespRptDEWithDist.FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJournalFeeNull() As Boolean
            ' Returns whether JournalFee holds DBNull. A stored 0 gives False.
            Return Me.IsNull(Me.tablespRptDEWithDist.JournalFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJournalFeeNull()
            ' Writes DBNull to JournalFee, which can throw NoNullAllowedException if that column
            ' rejects nulls.
            Me(Me.tablespRptDEWithDist.JournalFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistAmtNull() As Boolean
            ' Tests DistAmt for DBNull before a caller relies on a numeric amount.
            Return Me.IsNull(Me.tablespRptDEWithDist.DistAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistAmtNull()
            ' Clears DistAmt to DBNull, which turns IsDistAmtNull from False to True.
            Me(Me.tablespRptDEWithDist.DistAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundPrefixNull() As Boolean
            ' Returns True when FundPrefix holds DBNull. An empty or blank string still counts as
            ' present.
            Return Me.IsNull(Me.tablespRptDEWithDist.FundPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundPrefixNull()
            ' Stores DBNull in FundPrefix. This is different from assigning an empty string, which
            ' IsFundPrefixNull would report as not null.
            Me(Me.tablespRptDEWithDist.FundPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundDescNull() As Boolean
            ' Tests FundDesc for DBNull, with the same semantics as the other Is...Null methods.
            Return Me.IsNull(Me.tablespRptDEWithDist.FundDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundDescNull()
            ' Clears FundDesc to DBNull through the row indexer.
            Me(Me.tablespRptDEWithDist.FundDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalUnitsNull() As Boolean
            ' Returns whether TotalUnits is empty. It performs no conversion, so it cannot fail on
            ' a null.
            Return Me.IsNull(Me.tablespRptDEWithDist.TotalUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalUnitsNull()
            ' Clears TotalUnits, so later null checks on that column report True.
            Me(Me.tablespRptDEWithDist.TotalUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsCreatedNull() As Boolean
            ' Tests UnitsCreated for DBNull.
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsCreatedNull()
            ' Clears UnitsCreated to DBNull.
            Me(Me.tablespRptDEWithDist.UnitsCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsRedeemNull() As Boolean
            ' Tests UnitsRedeem for DBNull.
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsRedeemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsRedeemNull()
            ' Clears UnitsRedeem to DBNull.
            Me(Me.tablespRptDEWithDist.UnitsRedeemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsReinvestNull() As Boolean
            ' Pairs with the UnitsReinvest property. When this returns False, the typed getter
            ' does not reach its DBNull Catch.
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsReinvestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsReinvestNull()
            ' Lets UnitsReinvest be emptied, which its Double setter cannot do.
            Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsBonusNull() As Boolean
            ' Guard for the UnitsBonus getter. True here means that getter would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tablespRptDEWithDist.UnitsBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsBonusNull()
            ' Clears UnitsBonus, which its Double setter cannot do.
            Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeeNull() As Boolean
            ' Guard for the MngFee getter. It returns False for a stored 0.
            Return Me.IsNull(Me.tablespRptDEWithDist.MngFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeeNull()
            ' Clears MngFee to DBNull. After this, reading MngFee throws.
            Me(Me.tablespRptDEWithDist.MngFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeeNull() As Boolean
            ' Guard for the TrusteeFee getter.
            Return Me.IsNull(Me.tablespRptDEWithDist.TrusteeFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeeNull()
            ' Clears TrusteeFee, so IsTrusteeFeeNull returns True afterwards.
            Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExDistFeeAdjNull() As Boolean
            ' Guard for the ExDistFeeAdj getter.
            Return Me.IsNull(Me.tablespRptDEWithDist.ExDistFeeAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExDistFeeAdjNull()
            ' Clears ExDistFeeAdj to DBNull.
            Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRFeeNull() As Boolean
            ' Guard for the RFee getter.
            Return Me.IsNull(Me.tablespRptDEWithDist.RFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRFeeNull()
            ' Clears RFee. Assigning the RFee property later restores a value.
            Me(Me.tablespRptDEWithDist.RFeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fn_GetTrnAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can call it. The DataTable
        ''' supplies the DataRowBuilder when it makes rows, for example through NewRow, so callers
        ''' do not construct rows directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it attaches the row to the table passed
            ' in the builder. Me.Table is only available after this call.
            MyBase.New(rb)
            ' Keeps the owning table cast to its typed class, so every accessor below reaches its
            ' DataColumn objects directly. If the builder's table is not an
            ' fn_GetTrnAccGLCodeDataTable, the cast throws InvalidCastException.
            Me.tablefn_GetTrnAccGLCode = CType(Me.Table,fn_GetTrnAccGLCodeDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads the qAssestAccType cell as text. A null cell throws rather than returning Nothing,
        ''' so call IsqAssestAccTypeNull first when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssestAccType() As String
            Get
                Try 
                    ' CType from DBNull to String throws InvalidCastException. It does not yield
                    ' an empty string, which is why the Catch below is reached for null text
                    ' cells.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure with the column and table names and keeps the
                    ' original as InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssestAccType' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the text into the cell unchanged, with no trimming or length check. Any
                ' MaxLength limit is enforced by the DataColumn.
                Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranSCControl() As String
            Get
                Try 
                    ' Example: a cell holding a code string returns it as is. A DBNull cell makes
                    ' the cast throw, and the Catch reports Acc_TranSCControl.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranSCControl' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the code string. On an attached Unchanged row this changes RowState to
                ' Modified.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranSCNetProceed() As String
            Get
                Try 
                    ' Uses the same read-and-cast as the other string columns. Only the column
                    ' object differs.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals joined with &. The text that
                    ' reaches the exception is one continuous sentence naming
                    ' Acc_TranSCNetProceed.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranSCNetProceed' in table 'fn_GetTrnAccGLCode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writes the net-proceed code through the row indexer, which raises the row's
                ' column-change events.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranProceed() As String
            Get
                Try 
                    ' Returns the Acc_TranProceed text. A DBNull cell ends in the
                    ' StrongTypingException below.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranProceed' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranCapital() As String
            Get
                Try 
                    ' Reads Acc_TranCapital. Its failure path matches that of every other typed
                    ' getter in this row class.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranCapital' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranTI() As String
            Get
                Try 
                    ' Reads Acc_TranTI as String. The value is not validated against any list of
                    ' codes here.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranTI' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranGain() As String
            Get
                Try 
                    ' Reads Acc_TranGain. A null cell surfaces as an exception rather than an
                    ' empty code.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranGain' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranAmortAccre() As String
            Get
                Try 
                    ' Reads Acc_TranAmortAccre as String.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The line continuation only moves the inner-exception argument to the next
                    ' line. It does not change the call.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranAmortAccre' in table 'fn_GetTrnAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranPreAcq() As String
            Get
                Try 
                    ' Reads Acc_TranPreAcq, with the same DBNull-to-exception handling.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranPreAcq' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranExpenses() As String
            Get
                Try 
                    ' Reads Acc_TranExpenses as String.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranExpenses' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranFXGnL() As String
            Get
                Try 
                    ' Reads Acc_TranFXGnL as String.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranFXGnL' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranDbCust() As String
            Get
                Try 
                    ' Reads Acc_TranDbCust. The debit and credit codes come from separate columns
                    ' and are never combined here.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranDbCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_TranCrCust() As String
            Get
                Try 
                    ' Reads Acc_TranCrCust, the counterpart column to Acc_TranDbCust.
                    Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranCrCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the credit code. Assigning an empty string still leaves the cell counted
                ' as not null.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssestAccTypeNull() As Boolean
            ' Returns True when qAssestAccType holds DBNull, meaning the qAssestAccType getter
            ' would throw. It is the test to make before reading that property.
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
