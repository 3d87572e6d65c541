Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Gives typed Decimal access to this row's PriceChange cell. Both accessors index the
            ''' DataRow by the table's PriceChangeColumn object, not by a name string, so each
            ''' access skips a lookup by column name. The debugger attribute makes Just My Code step
            ''' over both accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PriceChange() As Decimal
                Get
                    ' Only the conversion sits inside Try. A DBNull in the cell makes the Visual
                    ' Basic Decimal conversion throw InvalidCastException, and the Catch below
                    ' handles only that type.
                    Try 
                        ' The indexer returns the cell as a boxed Object, and CType unboxes it to
                        ' Decimal. A cell holding 12.5 returns 12.5D, a cell holding 0 returns 0D,
                        ' and only DBNull reaches the Catch.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The caught exception becomes the inner exception. The caller sees a
                        ' StrongTypingException naming the column and table, and the conversion
                        ' error stays available in InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChange' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' The setter boxes the Decimal and hands it to the DataRow indexer, which
                    ' raises the table's ColumnChanging and ColumnChanged events. An Unchanged row
                    ' in a table becomes Modified. Because the value is always a Decimal, this
                    ' setter can never put DBNull back into the cell.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Follows the same pattern as PriceChange but reads and writes only
            ''' PriceChangeChkColumn. Nothing in these accessors keeps PriceChange and
            ''' PriceChangeChk in step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PriceChangeChk() As Decimal
                Get
                    Try 
                        ' Reads the default version of the cell. If that cell is 0, the result is
                        ' 0D and no exception is raised.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeChkColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The thrown type is StrongTypingException, so a caller that catches
                        ' InvalidCastException directly will not see this failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeChk' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After this assignment, a row that was Unchanged reports Modified, so
                    ' DataSet.GetChanges includes it.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeChkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives typed access to CshFXNGainBF. Neither accessor caches anything, so every read
            ''' goes back to the value stored in the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CshFXNGainBF() As Decimal
                Get
                    Try 
                        ' On a deleted row, the indexer raises DeletedRowInaccessibleException.
                        ' That type is not caught here and reaches the caller unchanged.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message names the column CshFXNGainBF and the table
                        ' pBoAAAUPricingTrnSelectByCompanyByState, so a log entry shows which cell
                        ' was empty.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CshFXNGainBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Handlers on the table's column-change events run during this assignment and
                    ' can inspect the proposed value or reject it by throwing.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Has the same shape as CshFXNGainBF but uses its own column. The two are separate
            ''' cells, so reading one says nothing about whether the other is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CshFXNGain() As Decimal
                Get
                    Try 
                        ' Negative values convert like any other. A cell of -250.75 comes back as
                        ' -250.75D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CshFXNGain' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes only CshFXNGainColumn. No other column of the row is touched here.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives Decimal access to TranPnL with the null rule shared by every Decimal member
            ''' here: a DBNull cell is an error on read, never a zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TranPnL() As Decimal
                Get
                    Try 
                        ' No rounding happens on the way out. The result carries whatever scale
                        ' the stored Decimal has.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TranPnLColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPnL' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Stores exactly the Decimal passed in. For example, 1234.5678D is handed to
                    ' the row with no rounding in this code.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TranPnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for UnrealisedGains. A loop reading this property over many rows stops at
            ''' the first row whose cell is DBNull, unless the caller catches StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnrealisedGains() As Decimal
                Get
                    Try 
                        ' Reading does not change RowState or raise events. Only the setter below
                        ' affects the row's change tracking.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnrealisedGainsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' InnerException carries the conversion error that caused this exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGains' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Every assignment goes through the row indexer, even when repeated. Change
                    ' tracking and events stay with the DataRow, not with this class.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnrealisedGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NAVBF and NAV are separate columns read the same way. No code in this class derives
            ''' one from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property NAVBF() As Decimal
                Get
                    Try 
                        ' A stored 1000000.00 is returned as 1000000.00D, and trailing zeros in
                        ' the Decimal scale are kept.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The exception carries the column name as text, not the DataColumn
                        ' object.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NAVBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Writing a value here leaves NAVColumn as it was.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives typed access to ManJournal. As with its neighbours, a missing value must be
            ''' handled by the caller through the StrongTypingException this getter raises.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ManJournal() As Decimal
                Get
                    Try 
                        ' The cast targets Decimal, so the getter has no Nullable path. Null and
                        ' zero can only be told apart by whether this line throws.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ManJournalColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The wrapping keeps the stack of the original failure inside
                        ' InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ManJournal' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assignment passes through the DataRow indexer and is checked against the
                    ' column's definition there.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ManJournalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckZero is only stored and returned. Nothing in these accessors compares the value
            ''' with zero or acts on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CheckZero() As Decimal
                Get
                    Try 
                        ' A cell of 0 returns 0D like any other number. Only DBNull raises an
                        ' exception.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZero' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting 0D stores zero. It does not clear the cell to DBNull.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to FaceValueBF. Its setter and getter touch only FaceValueBFColumn,
            ''' independent of FaceValue and FaceValueTran.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property FaceValueBF() As Decimal
                Get
                    Try 
                        ' A cell of 100.25 yields 100.25D. After FaceValueBF = 0D, this getter
                        ' returns 0D instead of throwing.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' On a row not yet added to a table, the value is held in the detached row,
                    ' and RowState stays Detached.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives Decimal access to FaceValue, the middle of the three FaceValue columns. Each
            ''' of the three keeps its own null state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property FaceValue() As Decimal
                Get
                    Try 
                        ' Reading a row still inside BeginEdit returns the proposed value through
                        ' the default version.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValue' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' When the row is inside BeginEdit, this writes a proposed value that EndEdit
                    ' commits and CancelEdit discards.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives typed access to FaceValueTran with the same DBNull-to-exception rule as
            ''' FaceValue and FaceValueBF.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property FaceValueTran() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueTranColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Callers that test for a missing value need a try block around this
                        ' getter, because the getter offers no null result.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FaceValueTran' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes only FaceValueTranColumn. FaceValue and FaceValueBF are not
                    ' recalculated here.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to SecCostBF, the first of three SecCost columns that follow the same
            ''' get/set pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SecCostBF() As Decimal
                Get
                    Try 
                        ' The indexer returns the value by column object, so the column must
                        ' belong to this row's table for the read to succeed.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' A column marked ReadOnly would reject this assignment with ReadOnlyException
                    ' once the row is in a table.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives Decimal access to SecCost. It is independent of SecCostBF and SecCostTran, and
            ''' no total across them is computed here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SecCost() As Decimal
                Get
                    Try 
                        ' For a stored 75.5, the getter returns 75.5D with no adjustment.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecCost' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' Setting SecCost to the sum of other cells is a caller's job. This setter
                    ' only stores the given value.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to SecCostTran, following the same read and null rule as SecCost.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SecCostTran() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostTranColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException from the conversion becomes this exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecCostTran' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is boxed into the row's storage for SecCostTranColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckZeroAll is stored and returned as a plain Decimal. No test against zero happens
            ''' in this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CheckZeroAll() As Decimal
                Get
                    Try 
                        ' A DBNull here raises an exception just as it does for CheckZero, even
                        ' when the other CheckZero cell holds a value.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroAllColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZeroAll' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning 0D records a real zero, so a later read returns 0D instead of
                    ' throwing.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroAllColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives typed access to CheckTB. Like CheckZero, it is only read and written here,
            ''' with no comparison done.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CheckTB() As Decimal
                Get
                    Try 
                        ' Returns the stored Decimal unchanged, for example -0.01 as -0.01D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckTBColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckTB' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' The change is visible to column-change event handlers before the row leaves
                    ' edit.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckTBColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives typed access to CheckBS with the shared DBNull-raises rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CheckBS() As Decimal
                Get
                    Try 
                        ' Reading has no side effect on the row.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBSColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBS' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Writes only CheckBSColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to CheckBFTB. Its null state is separate from CheckTB's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CheckBFTB() As Decimal
                Get
                    Try 
                        ' A value of 0 is returned as 0D. DBNull raises StrongTypingException.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBFTBColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBFTB' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assignment marks an Unchanged row in a table as Modified.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBFTBColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike its neighbours, CheckVal is typed Integer, so its getter converts the cell to
            ''' Integer and its setter stores a boxed Integer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CheckVal() As Integer
                Get
                    Try 
                        ' DBNull still fails through InvalidCastException in the Integer
                        ' conversion, and the Catch below wraps it the same way.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckValColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckVal' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Stores the Integer as given. For example, 1 is written to CheckValColumn as
                    ' 1.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckValColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives typed access to TotalUnits. No other unit column is summed into it here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalUnits() As Decimal
                Get
                    Try 
                        ' A cell of 5000.1234 returns 5000.1234D with its scale intact.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnits' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting TotalUnits leaves TotalUnitsBF and the Units columns untouched.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to TotalUnitsBF, a separate cell from TotalUnits with its own null
            ''' state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalUnitsBF() As Decimal
                Get
                    Try 
                        ' The getter throws for DBNull rather than returning 0D, so a missing
                        ' value is never silently treated as zero.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnitsBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes only TotalUnitsBFColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to UnitsCreated, first of the four Units columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnitsCreated() As Decimal
                Get
                    Try 
                        ' For a stored 250, the getter returns 250D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsCreatedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No relation between UnitsCreated and DollarCreated is kept by this setter.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsCreatedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to UnitsReInvest, with the shared DBNull rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnitsReInvest() As Decimal
                Get
                    Try 
                        ' The row indexer does the lookup. This code adds only the conversion and
                        ' the exception wrapping.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsReInvestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReInvest' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal value into UnitsReInvestColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsReInvestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gives typed access to UnitsRedeem. Its sign is whatever is stored, and the getter
            ''' does no negation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnitsRedeem() As Decimal
                Get
                    Try 
                        ' A stored -40 comes back as -40D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsRedeemColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsRedeem' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any sign passed in is stored as given.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsRedeemColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to UnitsBonus, read and written like the other Units columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnitsBonus() As Decimal
                Get
                    Try 
                        ' DBNull in this cell alone is enough to raise, whatever the other columns
                        ' hold.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsBonusColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes only UnitsBonusColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsBonusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to DollarCreated. It has no link to UnitsCreated in these accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DollarCreated() As Decimal
                Get
                    Try 
                        ' A stored 1999.99 returns 1999.99D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarCreatedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarCreated' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the value as given, with no rounding to cents.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarCreatedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to DollarReinvest, under the same null rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DollarReinvest() As Decimal
                Get
                    Try 
                        ' Returns the cell converted from its boxed form.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarReinvestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarReinvest' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes only DollarReinvestColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarReinvestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to DollarRedeem, read and written exactly as DollarCreated.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DollarRedeem() As Decimal
                Get
                    Try 
                        ' A stored -500 returns -500D, and the sign is kept.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarRedeemColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarRedeem' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing this cell raises the same column-change events as the other setters.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarRedeemColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to DollarBonus.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DollarBonus() As Decimal
                Get
                    Try 
                        ' DBNull raises StrongTypingException here too.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarBonusColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarBonus' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal into DollarBonusColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarBonusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to GAV. GAV and GAVx are separate cells that share no logic here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property GAV() As Decimal
                Get
                    Try 
                        ' A stored 10000 returns 10000D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GAV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Writes only GAVColumn.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to GAVx, read independently of GAV.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property GAVx() As Decimal
                Get
                    Try 
                        ' Each cell's null state is checked only when that cell is read.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVxColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GAVx' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Stores the value into GAVxColumn alone.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to NAV, the last accessor. It is independent of NAVBF and of GAV.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    Try 
                        ' A stored 1.0250 returns 1.0250D, and its four-place scale is kept.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Writes only NAVColumn. Nothing here derives NAV from other columns.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
