' Typed row classes for two result sets of a DataSet expose each column as a strongly typed
' property and a pair of null helpers. The getters read the cell through a cached typed-table
' reference and its column objects, cast it, and turn a failed cast (most often a DBNull cell)
' into a StrongTypingException. The setters write straight into the row, which fires the
' DataTable's column-change events and marks the row as changed. Because Double and String
' properties cannot return DBNull, callers must test the IsXNull function before reading a
' nullable column, and call SetXNull to empty a cell.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spRptDEWithDistRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Exposes the UnitsReinvest cell as a Double. Reads and writes use the column object
            ''' held by the row's typed table, not a column name, so renaming the column in the
            ''' schema does not break this accessor. The DebuggerNonUserCode attribute makes the
            ''' debugger step over this member by default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsReinvest() As Double
                Get
                    ' The Try block exists because casting DBNull to Double fails. Without it,
                    ' callers would get a bare InvalidCastException with no hint of which column
                    ' was empty.
                    Try 
                        ' The DataRow indexer returns the row's default version: the proposed
                        ' value inside BeginEdit/EndEdit, otherwise the current value. A cell
                        ' holding 12.5 comes back as 12.5. A DBNull cell makes CType throw, which
                        ' the Catch below handles.
                        Return CType(Me(Me.tablespRptDEWithDist.UnitsReinvestColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps the cast failure so the message names both the column and the
                        ' table. The original exception is kept as the inner exception for
                        ' diagnosis.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReinvest' in table 'spRptDEWithDist' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer raises ColumnChanging and ColumnChanged on the
                    ' table. Outside an edit block, it moves an Unchanged row to Modified. A
                    ' Double can never carry DBNull, so this setter cannot empty the cell; use
                    ' SetUnitsReinvestNull for that.
                    Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read and write pattern as UnitsReinvest, for the UnitsBonus column. Reading it
            ''' after SetUnitsBonusNull throws rather than returning 0, so a value of 0 here always
            ''' means a stored zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsBonus() As Double
                Get
                    ' Only InvalidCastException is caught. Any other failure from the indexer,
                    ' such as reading a deleted row, passes through unchanged.
                    Try 
                        Return CType(Me(Me.tablespRptDEWithDist.UnitsBonusColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'spRptDEWithDist' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing 3 stores the boxed Double 3.0. With Option Strict Off, an implicit
                    ' narrowing in calling code compiles here without an explicit conversion.
                    Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed accessor for MngFee. Pair every read with IsMngFeeNull when the column may be
            ''' empty, because an empty cell throws StrongTypingException instead of yielding a
            ''' default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFee() As Double
                Get
                    ' Guards the Double cast against DBNull in the same way as the other numeric
                    ' accessors.
                    Try 
                        Return CType(Me(Me.tablespRptDEWithDist.MngFeeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MngFee' in table 'spRptDEWithDist' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value passes through the DataColumn's type checks and change events
                    ' before it is stored.
                    Me(Me.tablespRptDEWithDist.MngFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed accessor for TrusteeFee. It follows the same DBNull rule: test
            ''' IsTrusteeFeeNull first, or be ready to catch StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFee() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespRptDEWithDist.TrusteeFeeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Any InvalidCastException reaching here is reported as DBNull for this
                        ' column and table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFee' in table 'spRptDEWithDist' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed accessor for ExDistFeeAdj. A negative adjustment is stored and returned as is;
            ''' the accessor applies no range check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExDistFeeAdj() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Keeps the cast exception as the inner exception so the stack trace still
                        ' shows where the conversion failed.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExDistFeeAdj' in table 'spRptDEWithDist' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed accessor for RFee, the last numeric property of this row with a getter and
            ''' setter here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RFee() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespRptDEWithDist.RFeeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RFee' in table 'spRptDEWithDist' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing RFee does not touch any other column. Totals or related fees held in
                    ' other cells are not recalculated by this row.
                    Me(Me.tablespRptDEWithDist.RFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only when the qValDate cell holds DBNull. IsNull inspects the cell
            ''' without casting, so it never throws StrongTypingException, which makes it the check
            ''' to run before any typed read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqValDateNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.qValDateColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same object as DBNull.Value. A column that rejects nulls
            ''' (AllowDBNull = False) refuses this assignment, so this helper only works on nullable
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqValDateNull()
                Me(Me.tablespRptDEWithDist.qValDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A null test for qFundCode. Code that filters or groups rows by fund code should skip
            ''' rows where this returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the cell goes through the same indexer as a normal write, so change events
            ''' fire and the row state updates exactly as for any other edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablespRptDEWithDist.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when the DE cell is empty. Check this before any typed read of DE to avoid the
            ''' DBNull cast failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDENull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.DEColumn)
            End Function
            
            ''' <summary>
            ''' Empties the DE cell. This is the only way, from this row, to store DBNull there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDENull()
                Me(Me.tablespRptDEWithDist.DEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for UDI; it reads the cell without converting it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDINull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.UDIColumn)
            End Function
            
            ''' <summary>
            ''' Empties the UDI cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDINull()
                Me(Me.tablespRptDEWithDist.UDIColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for YTDDE. An empty cell and a stored zero are different states: only the
            ''' empty cell returns True here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsYTDDENull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.YTDDEColumn)
            End Function
            
            ''' <summary>
            ''' Empties the YTDDE cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetYTDDENull()
                Me(Me.tablespRptDEWithDist.YTDDEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for Fee. It is independent of MngFee, TrusteeFee and the other fee
            ''' columns, each of which has its own check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFeeNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.FeeColumn)
            End Function
            
            ''' <summary>
            ''' Empties the Fee cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFeeNull()
                Me(Me.tablespRptDEWithDist.FeeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for JournalFee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsJournalFeeNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.JournalFeeColumn)
            End Function
            
            ''' <summary>
            ''' Empties the JournalFee cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetJournalFeeNull()
                Me(Me.tablespRptDEWithDist.JournalFeeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for DistAmt. Rows without a distribution amount should be caught here
            ''' before any arithmetic on the value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDistAmtNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.DistAmtColumn)
            End Function
            
            ''' <summary>
            ''' Empties the DistAmt cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDistAmtNull()
                Me(Me.tablespRptDEWithDist.DistAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for FundPrefix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundPrefixNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.FundPrefixColumn)
            End Function
            
            ''' <summary>
            ''' Empties the FundPrefix cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundPrefixNull()
                Me(Me.tablespRptDEWithDist.FundPrefixColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for FundDesc.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundDescNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.FundDescColumn)
            End Function
            
            ''' <summary>
            ''' Empties the FundDesc cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundDescNull()
                Me(Me.tablespRptDEWithDist.FundDescColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for TotalUnits. Summing totals across rows without this check would stop
            ''' at the first empty cell with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalUnitsNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.TotalUnitsColumn)
            End Function
            
            ''' <summary>
            ''' Empties the TotalUnits cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalUnitsNull()
                Me(Me.tablespRptDEWithDist.TotalUnitsColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for UnitsCreated.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsCreatedNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.UnitsCreatedColumn)
            End Function
            
            ''' <summary>
            ''' Empties the UnitsCreated cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsCreatedNull()
                Me(Me.tablespRptDEWithDist.UnitsCreatedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for UnitsRedeem.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsRedeemNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.UnitsRedeemColumn)
            End Function
            
            ''' <summary>
            ''' Empties the UnitsRedeem cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsRedeemNull()
                Me(Me.tablespRptDEWithDist.UnitsRedeemColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the UnitsReinvest property above. If this returns False, the getter's
            ''' cast will not fail on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsReinvestNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.UnitsReinvestColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsUnitsReinvestNull returns True and reading UnitsReinvest throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsReinvestNull()
                Me(Me.tablespRptDEWithDist.UnitsReinvestColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the UnitsBonus property. Test it first on rows whose bonus units may be
            ''' absent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsBonusNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.UnitsBonusColumn)
            End Function
            
            ''' <summary>
            ''' Leaves UnitsBonus empty. Assigning a new Double later restores a readable value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsBonusNull()
                Me(Me.tablespRptDEWithDist.UnitsBonusColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the MngFee property, for example: if this returns True, treat the fee as
            ''' absent rather than reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMngFeeNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.MngFeeColumn)
            End Function
            
            ''' <summary>
            ''' Clears MngFee to DBNull. Setting MngFee = 0 instead would store a real zero, and
            ''' this check would then return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMngFeeNull()
                Me(Me.tablespRptDEWithDist.MngFeeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the TrusteeFee property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrusteeFeeNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.TrusteeFeeColumn)
            End Function
            
            ''' <summary>
            ''' Clears TrusteeFee to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrusteeFeeNull()
                Me(Me.tablespRptDEWithDist.TrusteeFeeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the ExDistFeeAdj property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExDistFeeAdjNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.ExDistFeeAdjColumn)
            End Function
            
            ''' <summary>
            ''' Clears ExDistFeeAdj to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExDistFeeAdjNull()
                Me(Me.tablespRptDEWithDist.ExDistFeeAdjColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the RFee property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRFeeNull() As Boolean
                Return Me.IsNull(Me.tablespRptDEWithDist.RFeeColumn)
            End Function
            
            ''' <summary>
            ''' Clears RFee to DBNull. The row's state changes just as it does for any other write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRFeeNull()
                Me(Me.tablespRptDEWithDist.RFeeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class fn_GetTrnAccGLCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table that owns this row, cached once at construction. Every accessor uses it
            ''' to reach its DataColumn objects, so it must be set before any property is used.
            ''' </summary>
            Private tablefn_GetTrnAccGLCode As fn_GetTrnAccGLCodeDataTable
            
            ''' <summary>
            ''' Rows are not created with New by outside code. The DataTable supplies the
            ''' DataRowBuilder when it builds a row, for example through NewRow, and this Friend
            ''' constructor receives it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first: it attaches the row to its table, which is
                ' what makes Me.Table valid on the next line.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to any other table
                ' type. This ties the row class to fn_GetTrnAccGLCodeDataTable.
                Me.tablefn_GetTrnAccGLCode = CType(Me.Table,fn_GetTrnAccGLCodeDataTable)
            End Sub
            
            ''' <summary>
            ''' Exposes qAssestAccType as a String. Unlike a plain Object read, an empty cell does
            ''' not come back as Nothing or an empty string; the getter throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssestAccType() As String
                Get
                    ' A String cast can fail just like a Double cast: VB's conversion of DBNull to
                    ' String throws InvalidCastException, so the same guard applies.
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssestAccType' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the text through the indexer. The column's own rules, such as
                    ' MaxLength, are enforced by the DataTable on assignment.
                    Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranSCControl. It reads the current or proposed value in the
            ''' same way as the numeric accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranSCControl() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' There is no null-test helper in this class for this column. Callers must
                        ' catch StrongTypingException or test the cell with DataRow.IsNull
                        ' themselves.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranSCControl' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranSCNetProceed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranSCNetProceed() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message text is split across two source lines only for width; the
                        ' resulting string is the same pattern as the others.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranSCNetProceed' in table 'fn_GetTrnAccGLCode' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranProceed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranProceed() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranProceed' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a new string marks the row as changed, just as a numeric write
                    ' does.
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranCapital.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranCapital() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranCapital' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranTI.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranTI() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranTI' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranGain.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranGain' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranAmortAccre.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranAmortAccre() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranAmortAccre' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranPreAcq.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranPreAcq() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranPreAcq' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranExpenses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranExpenses() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranExpenses' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranFXGnL.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranFXGnL() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranFXGnL' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranDbCust.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranDbCust() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranDbCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Acc_TranCrCust. It and Acc_TranDbCust are separate columns;
            ''' writing one never changes the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_TranCrCust() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_TranCrCust' in table 'fn_GetTrnAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The only null test in this row class. Use it to guard qAssestAccType before reading:
            ''' True means reading that property would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssestAccTypeNull() As Boolean
                ' IsNull checks the cell directly through the cached column object. It does not
                ' convert the value, so it cannot raise a cast error.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
