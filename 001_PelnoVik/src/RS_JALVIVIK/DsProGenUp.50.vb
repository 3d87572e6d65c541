' Gives typed access to the cells of one result row, one property per column. Each getter reads
' the cell through the owning table's column object and casts the Object to Decimal, or to Integer
' for CheckVal. A cell holding DBNull makes that cast throw InvalidCastException, which every
' getter rethrows as StrongTypingException naming the column. Each setter writes back through the
' same DataRow indexer, so the row's own conversion, change events and row-state tracking apply.
' The properties share no state beyond the row and its table, and they can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateRow
            Inherits DataRow
            
            ''' <summary>
            ''' PriceChange addresses its cell through the table's column object rather than by name
            ''' or ordinal, so a column-order change in the table does not affect it.
            ''' DebuggerNonUserCode makes the debugger step over these accessors by default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceChange() As Decimal
                Get
                    ' The indexer returns the row's default version of the cell: the proposed
                    ' value while an edit opened with BeginEdit is pending, otherwise the current
                    ' value.
                    Try 
                        ' With Option Strict Off, this CType on the Object from the indexer is
                        ' resolved at run time. A boxed Decimal such as 1.50D comes back as 1.50D
                        ' with its scale kept, while DBNull.Value cannot become a Decimal and
                        ' raises InvalidCastException.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeColumn),Decimal)
                    Catch e As InvalidCastException
                        ' Only InvalidCastException is caught, and the original goes along as the
                        ' inner exception. The message is two literals joined with & and split
                        ' mid-word, so an edit to the text must keep both halves together.
                        Throw New StrongTypingException("The value for column 'PriceChange' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Because the property type is Decimal, assigning Nothing stores 0D, never
                    ' DBNull. To clear the cell, write DBNull.Value through the untyped indexer
                    ' instead.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceChangeChk checks only its own column. A row can read PriceChange fine and still
            ''' throw here if this cell is DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceChangeChk() As Decimal
                Get
                    Try 
                        ' For example, a cell holding 12.345D returns 12.345D. A cell holding
                        ' DBNull.Value jumps straight to the Catch below.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeChkColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceChangeChk' in table 'pBoAAAUPricingTrnSelectByCompanyBySt"& _ 
                                "ate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write raises the table's ColumnChanging and ColumnChanged events. An
                    ' Unchanged row becomes Modified, and an Added row stays Added.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PriceChangeChkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshFXNGainBF reads and writes a cell independent of CshFXNGain; the code keeps no
            ''' arithmetic link between the two columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshFXNGainBF() As Decimal
                Get
                    Try 
                        ' On a row deleted but not yet accepted, the indexer throws
                        ' DeletedRowInaccessibleException before any cast. That exception is not
                        ' caught here and reaches the caller unchanged.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainBFColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The column name in this message is a literal. Renaming the column in the
                        ' table does not update the text.
                        Throw New StrongTypingException("The value for column 'CshFXNGainBF' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing to a deleted row also throws DeletedRowInaccessibleException, raised
                    ' by the indexer before the value is stored.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshFXNGain follows the same read-cast-or-rethrow and write-through pattern. It can
            ''' hold any Decimal, including negative values, since nothing here restricts the sign.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshFXNGain() As Decimal
                Get
                    Try 
                        ' Any non-null Decimal in the cell passes through unchanged; zero is
                        ' returned as 0D and is distinct from a null cell.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CshFXNGain' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the stored value is identical to the old one, the row still goes through
                    ' the indexer's edit path, so the change events fire regardless.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CshFXNGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPnL exposes the TranPnL cell as Decimal. A getter failure means the cell is
            ''' null, not that the stored number is out of range, because Decimal covers the
            ''' column's values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPnL() As Decimal
                Get
                    Try 
                        ' Decimal keeps 28 to 29 significant digits. A cell such as 1234567.89D is
                        ' returned exactly, without floating-point rounding.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TranPnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TranPnL' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignments from Double need an implicit conversion that Option Strict Off
                    ' allows. For example, 0.1 becomes 0.1D before it reaches the indexer.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TranPnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGains surfaces a null cell as StrongTypingException. Code reading several
            ''' of these properties in a row stops at the first null column it hits.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGains() As Decimal
                Get
                    Try 
                        ' The lookup goes through the column object held by the table field. If
                        ' that field were Nothing, a NullReferenceException would escape, since
                        ' only cast failures are caught.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnrealisedGainsColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnrealisedGains' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting inside a BeginEdit block only changes the proposed value. EndEdit
                    ' commits it, and CancelEdit restores what the getter returned before.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnrealisedGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NAVBF reads and writes its own Decimal column. It shares nothing with NAV below
            ''' apart from the row both belong to.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAVBF() As Decimal
                Get
                    Try 
                        ' While an edit is open, this returns the pending value just assigned, not
                        ' the value last committed.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVBFColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAVBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal value is boxed into the row's storage. Later reads unbox it in the
                    ' getter's CType.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ManJournal follows the shared pattern: a typed Decimal view over one column of this
            ''' row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ManJournal() As Decimal
                Get
                    Try 
                        ' If the cell holds a non-Decimal numeric, the run-time CType converts it.
                        ' Only values that cannot convert, such as DBNull, reach the Catch.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ManJournalColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ManJournal' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The row does not validate the amount here. Any Decimal is accepted by this
                    ' setter, and only the column's own constraints can reject it.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ManJournalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckZero is exposed as a plain Decimal. The shown code does not test it against
            ''' zero or compute it from other columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckZero() As Decimal
                Get
                    Try 
                        ' For example, a cell of 0D returns 0D, while a null cell throws. Callers
                        ' comparing this value to zero must handle the exception separately.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckZero' in table 'pBoAAAUPricingTrnSelectByCompanyByState'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing CheckZero does not recompute or touch any other column of the row.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FaceValueBF is the first of three related Decimal columns, with FaceValue and
            ''' FaceValueTran. Each is read and written independently.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FaceValueBF() As Decimal
                Get
                    Try 
                        ' The getter has no fallback value. It returns the cell or throws, never a
                        ' default such as 0D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueBFColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FaceValueBF' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts negative values unchanged. For example, -250.00D is
                    ' stored as -250.00D.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FaceValue is a typed accessor for the FaceValue cell, with null cells reported as
            ''' StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FaceValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The exception text says DBNull for every InvalidCastException, since
                        ' with a Decimal column the only non-convertible stored value the catch
                        ' expects is DBNull.
                        Throw New StrongTypingException("The value for column 'FaceValue' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FaceValueTran has the same read and write contract as FaceValue but addresses a
            ''' separate column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FaceValueTran() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueTranColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FaceValueTran' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write may throw from the indexer, for example ArgumentException if the
                    ' column's DataType cannot take the Decimal. Those exceptions are not wrapped.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FaceValueTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecCostBF is one of three cost columns with SecCost and SecCostTran, each accessed
            ''' through its own column object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecCostBF() As Decimal
                Get
                    Try 
                        ' No rounding is applied on read, so a cell of 10.005D returns 10.005D.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostBFColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SecCostBF' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecCost provides a typed Decimal view, with the usual null-to-StrongTypingException
            ''' translation in the getter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecCost() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SecCost' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing stops callers from writing SecCost while SecCostBF and SecCostTran
                    ' keep older values; any consistency between them is left to the caller.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecCostTran reads and writes one Decimal column using the same try-cast pattern.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecCostTran() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostTranColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SecCostTran' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SecCostTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckZeroAll is stored and returned as Decimal, like CheckZero, with no check
            ''' performed here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckZeroAll() As Decimal
                Get
                    Try 
                        ' For example, a stored 0.00D reads back as 0.00D, and a null cell throws
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroAllColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckZeroAll' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckZeroAllColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckTB, CheckBS and CheckBFTB below are independent Decimal accessors. The shown
            ''' code does not relate them to each other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckTB() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckTBColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckTB' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value goes straight to the indexer with no scaling, so the stored figure
                    ' is exactly what the caller passed.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckTBColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckBS() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBSColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckBS' in table 'pBoAAAUPricingTrnSelectByCompanyByState' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckBFTB follows the same pattern. Reads throw on null and writes replace the cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckBFTB() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBFTBColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckBFTB' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckBFTBColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckVal is the only Integer-typed property here. Its getter casts the cell to
            ''' Integer, and the setter stores an Integer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckVal() As Integer
                Get
                    Try 
                        ' A boxed Integer such as 7 returns 7. Under Option Strict Off, a boxed
                        ' Decimal like 2.5D would convert by banker's rounding to 2, but a null
                        ' cell still throws.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckValColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckVal' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Decimal or Double to CheckVal narrows it implicitly before the
                    ' write. For example, 3.5 becomes 4, because Visual Basic rounds half to even.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CheckValColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalUnits exposes a unit count as Decimal, so fractional units such as 100.3333D
            ''' are kept exactly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalUnits() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalUnits' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalUnitsBF is read and written apart from TotalUnits. Nothing here adds units
            ''' created or redeemed to derive either one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalUnitsBF() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsBFColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalUnitsBF' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TotalUnitsBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsCreated, UnitsReInvest, UnitsRedeem and UnitsBonus are four parallel Decimal
            ''' accessors, each bound to its own column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsCreated() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsCreatedColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitsCreated' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsCreatedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsReInvest follows the same contract. A null cell throws on read, and any Decimal
            ''' is accepted on write.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsReInvest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsReInvestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitsReInvest' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsReInvestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsRedeem stores whatever sign the caller passes. This setter does not flip
            ''' redemptions to negative.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsRedeem() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsRedeemColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitsRedeem' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsRedeemColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitsBonus follows the shared read and write pattern on its own column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitsBonus() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsBonusColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitsBonus' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.UnitsBonusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarCreated through DollarBonus are the amount counterparts of the unit columns
            ''' above. Each one is stored independently of its unit column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarCreated() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarCreatedColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DollarCreated' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarCreatedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarReinvest is a typed Decimal accessor. Its getter fails only when the cell
            ''' cannot become a Decimal.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarReinvest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarReinvestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DollarReinvest' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarReinvestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarRedeem follows the same pattern, and its setter triggers the same change
            ''' events as every other setter here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarRedeem() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarRedeemColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DollarRedeem' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarRedeemColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DollarBonus is the last of the four amount accessors, with no link in the code to
            ''' UnitsBonus.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DollarBonus() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarBonusColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DollarBonus' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DollarBonusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GAV and GAVx are separate Decimal columns. Neither getter reads the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GAV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'GAV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GAVx follows the same try-cast pattern, with its own column name in the error text.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GAVx() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'GAVx' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GAVxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NAV is the final accessor. Reading a null NAV throws StrongTypingException, as every
            ''' other getter does for its own column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAV' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Writing NAV does not update NAVBF or any other column; each cell changes
                    ' only through its own setter or the indexer.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.NAVColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
