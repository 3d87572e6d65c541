Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code, so
        ''' an exception raised inside a getter is reported at the caller's line. The class is
        ''' Partial, so extra members can be added in a separate file without changing these
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseMasterUnits() As Decimal
            Get
                ' The row indexer returns Object, and CType converts it to Decimal. A DBNull in
                ' this column throws InvalidCastException here, because Decimal has no null value.
                ' If the column can be empty, call IsNull on the column before reading the
                ' property. If the column's DataType is not Decimal, Visual Basic conversion rules
                ' apply, so a stored Double 12.5 reads back as 12.5D.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BaseMasterUnitsColumn),Decimal)
            End Get
            Set
                ' Writing through the indexer moves an Unchanged row to Modified and raises the
                ' table's ColumnChanging and ColumnChanged events. RejectChanges restores the
                ' value from before the write, and AcceptChanges makes the write the new original.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BaseMasterUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                ' Getters read the default row version. On a row whose RowState is Deleted, that
                ' version does not exist, so every property throws
                ' DeletedRowInaccessibleException. To read the values a deleted row held, index
                ' the row with DataRowVersion.Original instead of using these properties.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ExFaceValueColumn),Decimal)
            End Get
            Set
                ' Between BeginEdit and EndEdit, this assignment goes to the Proposed version.
                ' Getters return the proposed value until the edit ends, and CancelEdit discards
                ' it, leaving the earlier value in place.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal keeps the scale it was written with. Storing 1.50D and reading it back gives a
        ''' value that prints as "1.50", yet 1.5D = 1.50D still compares True. Numeric comparisons
        ''' of CostSC are unaffected, but comparisons of its text can differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' Each read repeats the column lookup through the table field and the conversion
                ' from Object, so a loop that uses CostSC many times can keep it in a local.
                ' Decimal is a value type, so changing the returned number never changes the row.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostSCColumn),Decimal)
            End Get
            Set
                ' A DataTable is safe only for concurrent reads. If rows of the same table may be
                ' written from more than one thread, callers must serialise these setters, and
                ' also any reads that run at the same time as a write.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column holds a Boolean rather than a number, the Visual Basic conversion in the
        ''' getter turns True into -1 and False into 0. CostFC therefore reads -1D for True, not 1D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                ' If the column holds text, the getter parses it under the thread's current
                ' culture. The same stored text can then yield different numbers, or throw
                ' InvalidCastException, depending on where the code runs.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostFCColumn),Decimal)
            End Get
            Set
                ' Outside BeginEdit, each assignment is an edit of its own and raises RowChanging
                ' and RowChanged once. Setting several properties between BeginEdit and EndEdit
                ' raises those row events once, at EndEdit, while ColumnChanging and ColumnChanged
                ' still fire for each column.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column holds a Double beyond the Decimal range of about 7.9E+28, the getter's
        ''' conversion throws OverflowException rather than returning a clipped number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                ' After a write to a row that was Unchanged, this getter returns the new value.
                ' Indexing the row with CummCostColumn and DataRowVersion.Original still returns
                ' the value from before the write, until AcceptChanges makes the two agree.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CummCostColumn),Decimal)
            End Get
            Set
                ' A ColumnChanging handler can throw to reject the value, or replace it through
                ' ProposedValue. In that case the value stored, and read back by the getter, can
                ' differ from the value passed here.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CummCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal sums are exact for decimal fractions: 0.1D + 0.2D gives 0.3D, whereas the same
        ''' sum in Double gives 0.30000000000000004. Adding SCGrossProceed to other amounts of this
        ''' row keeps cents exact only while the arithmetic stays in Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                ' If the column has an Expression, the table computes the value this getter
                ' returns from other columns at the moment of the read. It can then change without
                ' this property's setter ever being called.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCGrossProceedColumn),Decimal)
            End Get
            Set
                ' If the column's DataType is not Decimal, the assigned value is converted to that
                ' type on the way in, and a failed conversion throws ArgumentException. The row
                ' then keeps its previous value.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCGrossProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in these accessors ties one property to another. Setting TranSCControl leaves
        ''' AccSCControl and every other column as they were, so any agreement between columns is
        ''' for the calling code to keep.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                ' The getter does no rounding and no sign handling, so with a Decimal column a
                ' stored -0.005 reads back as -0.005 exactly.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranSCControlColumn),Decimal)
            End Get
            Set
                ' Writing to a ReadOnly column throws ReadOnlyException and leaves the stored
                ' value. A column with an Expression is read-only, so this setter cannot be used
                ' on such a column.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranSCControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string and DBNull are different states for this property. A stored "" reads
        ''' back as "" without error, while DBNull throws, so code that treats blank and missing
        ''' alike must test for both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                ' CType of DBNull to String throws InvalidCastException. It does not return
                ' Nothing, so an empty column has to be detected with IsNull before this getter is
                ' used.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCControlColumn),String)
            End Get
            Set
                ' If the column has a MaxLength, a longer string throws ArgumentException here
                ' rather than being truncated, and the earlier value stays in the row.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCNetProceed accepts any Decimal, negative and zero included. The accessor applies no
        ''' range check, so a limit the column needs has to come from a constraint or a
        ''' ColumnChanging handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                ' A row made with NewRow starts each column at the column's DefaultValue. If none
                ' was set, that default is DBNull and this getter throws until a value is written.
                ' With a numeric default, it returns that default.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCNetProceedColumn),Decimal)
            End Get
            Set
                ' In a DataView sorted or filtered on this column, the write at once moves the row
                ' within the view or drops it from the view. A position taken from that view
                ' before the write may point at a different row afterwards.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                ' If the column's DataType is numeric, the getter returns the number formatted as
                ' text under the current culture. The stored value 1234.5 can then come back as
                ' "1234.5" or "1234,5", depending on the thread.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCNetProceedColumn),String)
            End Get
            Set
                ' With EnforceConstraints on, a write that breaks a unique or foreign-key
                ' constraint on this column throws at once. With it off, the write goes through,
                ' and the violation is reported when EnforceConstraints is set back to True.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Before the row is added to its table's Rows collection, its RowState is Detached, and
        ''' these setters change its values without changing that state. After Rows.Add it reports
        ''' Added until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                ' A Try/Catch around this getter catches both DBNull and content that cannot
                ' convert to Decimal, so it cannot tell an empty column from a bad one. IsNull on
                ' TranProceedColumn picks out the empty case.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranProceedColumn),Decimal)
            End Get
            Set
                ' Decimal holds up to 28 decimal places and the setter does no rounding, so a
                ' value such as 1.005D is stored unchanged. Rounding to a fixed number of places
                ' has to happen before the write.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                ' String columns are read as stored, with no trimming or case change. Comparisons
                ' against these values therefore see any padding or casing the stored value
                ' carries.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccProceedColumn),String)
            End Get
            Set
                ' No normalization is applied here. Two strings that look alike but use different
                ' Unicode forms or different whitespace are stored, and later compared, as
                ' different values.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Added row has no Original version. Indexing it with TranBuyCapitalColumn and
        ''' DataRowVersion.Original throws VersionNotFoundException even though this getter works,
        ''' and HasVersion tells in advance which versions a row holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccCapitalColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ImportRow, LoadDataRow and assignment to ItemArray fill this column without calling this
        ''' setter. Any check a caller places around the setter does not run for rows filled that
        ''' way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccTIColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccTIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RejectChanges and CancelEdit act on the whole row. Undoing a write to TranGains also
        ''' undoes every other column written since the last AcceptChanges or, for CancelEdit, since
        ''' BeginEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When a Decimal from this getter is turned into text, ToString uses the current culture,
        ''' so 1234.5D prints as "1234.5" in one culture and "1234,5" in another. Passing
        ''' CultureInfo.InvariantCulture gives the same text everywhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading any property here leaves RowState, the row versions and the table events
        ''' untouched. Getters can inspect a pending row without affecting what AcceptChanges or
        ''' RejectChanges will later do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPreAcq() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccPreAcqColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in these accessors recomputes TranExpenses when BrokerageFee or the other fee
        ''' properties below are written. Each is a separate column, set through its own setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccExpensesColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MarriedDealColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MarriedDealColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal addition keeps the larger scale of its operands. BrokerageFee 10.25D plus
        ''' ClearingFee 1.10D plus StampDuty 0.65D gives exactly 12.00D, with two places, when a
        ''' caller totals these properties in Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VATF() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATFColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If an amount is derived by multiplication before it is assigned here, Decimal
        ''' multiplication adds the scales of the operands. For example, 100.00D * 0.07D gives
        ''' 7.0000D, which a Decimal column keeps with four places unless the caller rounds it
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SalesTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SalesTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When a value is rounded to two places before assignment, the mode matters.
        ''' Math.Round(2.345D, 2) gives 2.34 under the default to-even rule, while
        ''' Math.Round(2.345D, 2, MidpointRounding.AwayFromZero) gives 2.35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionLevy() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TransactionLevyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TransactionLevyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.GSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Select and DataView.RowFilter comparisons on CustodianCode, and any unique constraint on
        ''' it, follow the table's CaseSensitive setting, which is False by default. There "abc" and
        ''' "ABC" match, even though an ordinal comparison of the returned strings says they differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustDebitGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCreditGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCreditGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rows.Find searches only the primary key. Unless CustSettleID is that key, finding a row
        ''' by it needs Select, a DataView or a loop over the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                ' If the column's DataType is wider than Int16, CType narrows with overflow
                ' checking. A stored 1 reads back as 1, while a stored 40000 throws
                ' OverflowException instead of wrapping.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettFlagColumn),Short)
            End Get
            Set
                ' The setter takes a Short, so any value written through this property lies within
                ' -32768 to 32767. Values placed in the column by other means are not limited this
                ' way.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                ' Flags are read as Short, not Boolean. Code that tests them should compare
                ' against the exact stored numbers rather than treat any non-zero value as one
                ' state, unless it has shown that only two values occur.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ReversalFlagColumn),Short)
            End Get
            Set
                ' Writing 0 stores a real 0, not DBNull. Nothing assigned to this Short property
                ' is turned into 0 by Visual Basic before the setter runs.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As far as these accessors go, qMasterID and qEvtDeclareID are plain String columns.
        ''' Whether their values must match rows of another table depends only on a DataRelation or
        ''' constraint defined on them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' Date has no null value, so a DBNull here throws InvalidCastException. This
                ' getter makes no time-zone adjustment; the Kind of the returned Date depends only
                ' on the column's DateTimeMode.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PurchaseDateColumn),Date)
            End Get
            Set
                ' The whole Date, including time of day, is written. Nothing here strips the time,
                ' so 10:30 on a given day and midnight on the same day are stored as different
                ' values.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                ' If the column holds text, the getter parses it under the current culture. The
                ' same text can then read with a different day and month order, or throw
                ' InvalidCastException, when the thread's culture changes.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CapProcDateColumn),Date)
            End Get
            Set
                ' Writing a Date whose Kind does not match the column's DateTimeMode may be
                ' rejected or adjusted by the column. Setting Kind deliberately before assignment
                ' keeps stored values comparable.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CapProcDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparisons between Date values, such as ProcessDate against PurchaseDate or
        ''' CapProcDate, use ticks only and ignore Kind. A Utc value and a Local value with the same
        ''' ticks compare equal, though they name different instants.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ProcessDateColumn),Date)
            End Get
            Set
                ' The setter applies no check against the other Date columns. A ProcessDate
                ' earlier than PurchaseDate is stored without complaint unless a ColumnChanging
                ' handler rejects it.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                ' This getter converts with the same overflow-checked narrowing as the other Short
                ' properties. A reading that fails here does not change the row.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                ' If the column holds a Double, the getter rounds it to the nearest integer before
                ' narrowing, with halves going to the even number: 2.5 reads as 2 and 3.5 as 4.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ContraTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ContraTradeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subtracting two Date properties, such as NCD minus LCD, gives a TimeSpan that counts
        ''' time of day. From 10:30 on one day to 09:00 the next is 22.5 hours, so its whole Days is
        ''' 0, not 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.LCDColumn),Date)
            End Get
            Set
                ' Assigning Nothing to LCD stores Date.MinValue, not DBNull, because Visual Basic
                ' turns Nothing into the default Date before the setter runs. Later reads return
                ' that value as if it were a real date.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' An identifier read here is returned as stored. Matching it against another row's
                ' ParcelID or SellParcelID is an ordinal string comparison unless the caller
                ' chooses otherwise.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ParcelIDColumn),String)
            End Get
            Set
                ' If a DataRelation uses ParcelID as its parent key, changing it here follows the
                ' foreign key constraint's UpdateRule. With Cascade, the child rows' key columns
                ' change too; with None, the write throws while child rows still refer to the old
                ' value.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SellParcelID and ParcelID are separate columns, and nothing in these accessors checks
        ''' that a SellParcelID equals the ParcelID of some other row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SellParcelIDColumn),String)
            End Get
            Set
                ' After this write the row appears in GetChanges on its table or DataSet until
                ' AcceptChanges runs. It shows as Modified, or as Added if it has not been
                ' accepted since Rows.Add.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SellParcelIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
