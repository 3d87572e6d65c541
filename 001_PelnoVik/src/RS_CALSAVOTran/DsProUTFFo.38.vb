' Gives typed, column-by-column access to the rows of two result tables held in a DataSet
' subclass. One table carries agent, method, units, cost, fund and tax-flag columns. The other
' carries per-date unit and dollar figures, several flags, and credit, redemption and fee amounts.
' Every accessor finds its column through the typed table cached on the row and then reads or
' writes through the DataRow indexer, so that cache must be set before any member runs. Is...Null
' helpers test a column for DBNull and Set...Null helpers store it. Callers test first because the
' typed getters cannot return DBNull: guarded columns raise StrongTypingException on a null read,
' while the unguarded ones let InvalidCastException through.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spIncomeDistAccUnitsDetailsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The two attributes repeated on these members tell the debugger to step over the code
            ''' and mark it as produced by the typed DataSet designer. Regenerating the DataSet
            ''' rewrites these members, so custom logic belongs in a separate partial class file.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentCodeNull()
                ' Storing Convert.DBNull, which is DBNull.Value, is how a column is cleared
                ' through this row. For a row already in a table the write moves RowState from
                ' Unchanged to Modified, and the previous value stays available as the Original
                ' version until AcceptChanges.
                Me(Me.tablespIncomeDistAccUnitsDetails.AgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDistMethodNull() As Boolean
                ' DataRow.IsNull returns True only when the current value is DBNull. A stored
                ' empty string, zero or False counts as a value and returns False, so null and
                ' default are separate states for a maintainer to test.
                Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.DistMethodColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDistMethodNull()
                ' Like the other Set...Null helpers, this raises the table's ColumnChanging and
                ' ColumnChanged events, so any handler attached to the table sees the clear just
                ' as it would see an ordinary assignment.
                Me(Me.tablespIncomeDistAccUnitsDetails.DistMethodColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsNull() As Boolean
                ' Worked case: a row loaded with Units equal to 0 returns False here, but after
                ' SetUnitsNull it returns True. Code that treats zero and missing units
                ' differently must branch on this check rather than on the number.
                Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.UnitsColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsNull()
                ' After this call IsUnitsNull reports True until a new value is assigned to the
                ' same column. If the column's AllowDBNull is False, the DataRow indexer rejects
                ' the write and throws.
                Me(Me.tablespIncomeDistAccUnitsDetails.UnitsColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostNull() As Boolean
                ' Test this before any arithmetic on cost: a DBNull cost cannot be converted to a
                ' number, and a typed read of it fails instead of yielding zero.
                Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.CostColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostNull()
                ' Clearing cost is recorded as a change on the row, so the table's GetChanges
                ' includes this row afterwards, while RejectChanges restores the previous cost.
                Me(Me.tablespIncomeDistAccUnitsDetails.CostColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                ' An empty fund name ("") is a stored value, so it returns False here. Only a
                ' DBNull cell, whether cleared by SetFundNameNull or loaded as null, returns True.
                Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.FundNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                ' The column is resolved through the cached typed table, so this works only on a
                ' row created by that table; the DataRow indexer rejects a column object that
                ' belongs to another table.
                Me(Me.tablespIncomeDistAccUnitsDetails.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDistWTHTaxFlagNull() As Boolean
                ' A flag column has three states at the row level: True, False and DBNull. Use
                ' this check to tell an unset flag apart from a False one before reading it.
                Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.DistWTHTaxFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDistWTHTaxFlagNull()
                ' Setting the flag to DBNull leaves the other columns untouched. Only this cell
                ' changes and only this column's change events fire.
                Me(Me.tablespIncomeDistAccUnitsDetails.DistWTHTaxFlagColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pGetCrCnSumbyValueDateRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend restricts construction to this assembly. DataTable.NewRow hands a
            ''' DataRowBuilder to the typed table's row factory, so rows are obtained from the table
            ''' rather than created directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it binds the row to its table.
                ' Before it runs, Me.Table is not available for the cast on the next line.
                MyBase.New(rb)
                ' The row caches its owning table cast to the typed class so that every accessor
                ' can reach its column objects without recasting. CType throws
                ' InvalidCastException if the builder came from a table of another type, so only
                ' the typed table can produce these rows.
                Me.tablepGetCrCnSumbyValueDate = CType(Me.Table,pGetCrCnSumbyValueDateDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' This getter has no Try/Catch. A DBNull value date therefore surfaces as a
                    ' raw InvalidCastException from CType rather than as StrongTypingException,
                    ' and a caller that catches only the latter will not intercept it.
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.ValueDateColumn),Date)
                End Get
                Set
                    ' The DataRow indexer converts the assigned Date to the column's DataType and
                    ' raises the column change events. It throws if the row has been deleted or if
                    ' the conversion fails.
                    Me(Me.tablepGetCrCnSumbyValueDate.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Also unguarded: CType of DBNull to String throws InvalidCastException rather
                    ' than returning Nothing or an empty string, so a null stock code stops the
                    ' read.
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.qStockCodeColumn),String)
                End Get
                Set
                    ' The assignment is checked against the column's constraints, such as
                    ' MaxLength or uniqueness, and those checks can throw here rather than later.
                    Me(Me.tablepGetCrCnSumbyValueDate.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AltUTFCode() As String
                Get
                    ' This Try/Catch catches only InvalidCastException. Other failures from the
                    ' indexer, for example on a deleted row, pass through unchanged.
                    Try 
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.AltUTFCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The caught exception becomes the InnerException of the
                        ' StrongTypingException, so the original cast failure and its stack stay
                        ' visible when debugging.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AltUTFCode' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a string restores a real value, after which IsAltUTFCodeNull
                    ' returns False.
                    Me(Me.tablepGetCrCnSumbyValueDate.AltUTFCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' Worked case: a cell holding "Opening balance" returns that text. A
                        ' DBNull cell makes CType throw, and the Catch below rethrows that as
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write is validated by the DataRow indexer and raises change events for
                    ' the column.
                    Me(Me.tablepGetCrCnSumbyValueDate.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsCreated() As Decimal
                Get
                    Try 
                        ' Worked case: a cell holding 1500.25 returns 1500.25D. After
                        ' SetUnitsCreatedNull the same read throws StrongTypingException, so call
                        ' IsUnitsCreatedNull first when the column may be empty.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.UnitsCreatedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal parameter cannot carry DBNull, so this setter can only store a
                    ' number. SetUnitsCreatedNull is the route to an empty cell.
                    Me(Me.tablepGetCrCnSumbyValueDate.UnitsCreatedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsReinvest() As Decimal
                Get
                    Try 
                        ' This getter follows the same guard as the other unit columns: the value
                        ' is either converted to Decimal or the read fails. It never substitutes
                        ' zero.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.UnitsReinvestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split with & _ across two lines. The compiler joins
                        ' constant strings, so the text matches the single-line messages in the
                        ' other getters.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReinvest' in table 'pGetCrCnSumbyValueDate' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.UnitsReinvestColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsRedeem() As Decimal
                Get
                    Try 
                        ' A caller summing units across rows must skip or default DBNull cells
                        ' with IsUnitsRedeemNull. Otherwise the first null cell ends the loop with
                        ' an exception.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.UnitsRedeemColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsRedeem' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.UnitsRedeemColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsBonus() As Decimal
                Get
                    Try 
                        ' If the column already holds a Decimal, CType simply unboxes it. A value
                        ' of another numeric type is converted under Visual Basic conversion
                        ' rules, and a value that cannot convert raises the same
                        ' StrongTypingException as DBNull.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.UnitsBonusColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsBonus' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.UnitsBonusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarCreated() As Decimal
                Get
                    Try 
                        ' The dollar columns use the same Decimal guard as the unit columns.
                        ' Decimal keeps base-10 amounts such as 0.10 exact, unlike Double.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.DollarCreatedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarCreated' in table 'pGetCrCnSumbyValueDate' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.DollarCreatedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarReinvest() As Decimal
                Get
                    Try 
                        ' Worked case: a cell holding 250.00 returns 250.00D. A cleared cell
                        ' throws StrongTypingException with the message below.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.DollarReinvestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarReinvest' in table 'pGetCrCnSumbyValueDate' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.DollarReinvestColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarRedeem() As Decimal
                Get
                    Try 
                        ' Test IsDollarRedeemNull first when nulls are possible. The getter has no
                        ' fallback value.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.DollarRedeemColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarRedeem' in table 'pGetCrCnSumbyValueDate' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.DollarRedeemColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarBonus() As Decimal
                Get
                    Try 
                        ' Same guard again: a failed conversion of the bonus amount is reported as
                        ' StrongTypingException carrying the original exception.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.DollarBonusColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DollarBonus' in table 'pGetCrCnSumbyValueDate' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.DollarBonusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlagUnitBonus() As Boolean
                Get
                    Try 
                        ' CType of DBNull to Boolean throws rather than yielding False, so an
                        ' unset flag cannot be read as False by accident. IsFlagUnitBonusNull
                        ' distinguishes the two.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitBonusColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FlagUnitBonus' in table 'pGetCrCnSumbyValueDate' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Only True or False can be written here. Clearing the flag goes through
                    ' SetFlagUnitBonusNull.
                    Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitBonusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlagUnitOnly() As Boolean
                Get
                    Try 
                        ' A stored flag value is returned as is. A DBNull cell becomes
                        ' StrongTypingException, and IsFlagUnitOnlyNull near the end of this class
                        ' tests for that case.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitOnlyColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FlagUnitOnly' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitOnlyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlagUnitRedeemOnly() As Boolean
                Get
                    Try 
                        ' A DBNull cell raises StrongTypingException. Callers that need a default
                        ' must supply it themselves.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitRedeemOnlyColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FlagUnitRedeemOnly' in table 'pGetCrCnSumbyValueDate' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitRedeemOnlyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    ' Like ValueDate, this getter is unguarded, so a DBNull settle date raises
                    ' InvalidCastException directly from CType.
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.SettleDateColumn),Date)
                End Get
                Set
                    ' The assigned Date goes through the DataRow indexer, which converts it to the
                    ' column type and fires the change events.
                    Me(Me.tablepGetCrCnSumbyValueDate.SettleDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EqualCreditAmt() As Decimal
                Get
                    Try 
                        ' Reads of the amount column fail with StrongTypingException when the cell
                        ' is DBNull. No zero is substituted.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.EqualCreditAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EqualCreditAmt' in table 'pGetCrCnSumbyValueDate' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.EqualCreditAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EqualCreditUnit() As Decimal
                Get
                    Try 
                        ' The unit counterpart to the amount column above is guarded the same way
                        ' and typed the same way, as Decimal.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.EqualCreditUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EqualCreditUnit' in table 'pGetCrCnSumbyValueDate' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.EqualCreditUnitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContRedeemAmt() As Decimal
                Get
                    Try 
                        ' Worked case: a cell holding 75.5 returns 75.5D. DBNull raises
                        ' StrongTypingException wrapping the cast failure.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.ContRedeemAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContRedeemAmt' in table 'pGetCrCnSumbyValueDate' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.ContRedeemAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContRedeemUnit() As Decimal
                Get
                    Try 
                        ' Same guard as the other Decimal columns, with the column name spelled
                        ' out in the message so the failing column can be identified from logs.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.ContRedeemUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContRedeemUnit' in table 'pGetCrCnSumbyValueDate' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.ContRedeemUnitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFeePayableAmt() As Decimal
                Get
                    Try 
                        ' This is the last value property in the class. A DBNull cell raises
                        ' StrongTypingException, and any other InvalidCastException is reported
                        ' with the same DBNull wording.
                        Return CType(Me(Me.tablepGetCrCnSumbyValueDate.PerfFeePayableAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PerfFeePayableAmt' in table 'pGetCrCnSumbyValueDate' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCrCnSumbyValueDate.PerfFeePayableAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAltUTFCodeNull() As Boolean
                ' Returns True when AltUTFCode holds DBNull. Call it before reading AltUTFCode to
                ' avoid StrongTypingException.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.AltUTFCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAltUTFCodeNull()
                ' After this call the AltUTFCode getter throws until a string is assigned again.
                ' The change is tracked in RowState like any other edit.
                Me(Me.tablepGetCrCnSumbyValueDate.AltUTFCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                ' An empty description string is a value, so this returns False for it. Only a
                ' DBNull cell returns True.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.DescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                ' Clearing the description records a change on the row, so the previous text
                ' remains the Original version until AcceptChanges.
                Me(Me.tablepGetCrCnSumbyValueDate.DescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsCreatedNull() As Boolean
                ' Worked case: a freshly loaded row whose UnitsCreated is DBNull returns True.
                ' After UnitsCreated = 10D it returns False.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.UnitsCreatedColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsCreatedNull()
                ' Stores DBNull in UnitsCreated. The typed setter cannot do this because its
                ' Decimal parameter has no null.
                Me(Me.tablepGetCrCnSumbyValueDate.UnitsCreatedColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsReinvestNull() As Boolean
                ' Check this before reading UnitsReinvest whenever the source may leave the column
                ' empty.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.UnitsReinvestColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsReinvestNull()
                ' The write fires the table's column change events, so any handler attached to the
                ' table sees the clear.
                Me(Me.tablepGetCrCnSumbyValueDate.UnitsReinvestColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsRedeemNull() As Boolean
                ' Returns True for DBNull only. A stored 0 redemption counts as a value.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.UnitsRedeemColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsRedeemNull()
                ' Marks the row as changed, and RejectChanges would restore the previous
                ' redemption value.
                Me(Me.tablepGetCrCnSumbyValueDate.UnitsRedeemColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitsBonusNull() As Boolean
                ' Test this before arithmetic on UnitsBonus, whose getter throws on DBNull.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.UnitsBonusColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitsBonusNull()
                ' Cleared cells stay DBNull until a Decimal is assigned through UnitsBonus.
                Me(Me.tablepGetCrCnSumbyValueDate.UnitsBonusColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDollarCreatedNull() As Boolean
                ' A zero dollar amount returns False here. Only DBNull returns True.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.DollarCreatedColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDollarCreatedNull()
                ' The write goes through the DataRow indexer, so it throws if the column disallows
                ' nulls or the row has been deleted.
                Me(Me.tablepGetCrCnSumbyValueDate.DollarCreatedColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDollarReinvestNull() As Boolean
                ' Guard DollarReinvest reads with this check where empty cells are possible.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.DollarReinvestColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDollarReinvestNull()
                ' Stores DBNull, the only empty state the DollarReinvest column can be given
                ' through this row.
                Me(Me.tablepGetCrCnSumbyValueDate.DollarReinvestColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDollarRedeemNull() As Boolean
                ' Returns True for a DBNull DollarRedeem cell, which the typed getter would
                ' otherwise turn into StrongTypingException.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.DollarRedeemColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDollarRedeemNull()
                ' Clearing the redemption amount is tracked as a row change like any assignment.
                Me(Me.tablepGetCrCnSumbyValueDate.DollarRedeemColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDollarBonusNull() As Boolean
                ' Separates an unset bonus amount from a stored 0 before the value is used.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.DollarBonusColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDollarBonusNull()
                ' After this call the DollarBonus getter throws until a new amount is written.
                Me(Me.tablepGetCrCnSumbyValueDate.DollarBonusColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFlagUnitBonusNull() As Boolean
                ' Returns True when the flag is unset. A stored False returns False, so all three
                ' states stay distinguishable.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.FlagUnitBonusColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFlagUnitBonusNull()
                ' Resets the flag to the unset state. Reading FlagUnitBonus afterwards raises
                ' StrongTypingException.
                Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitBonusColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFlagUnitOnlyNull() As Boolean
                ' Returns True when FlagUnitOnly holds DBNull. Test it before reading
                ' FlagUnitOnly, whose getter throws in that case.
                Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.FlagUnitOnlyColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
