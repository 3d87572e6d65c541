' Gives typed, per-column access to one row of the pvLorvoVexPositionMstHstGetEqtHoldingSelect
' table inside the DsProGenBo DataSet, so callers read and write fields as String, Short, Integer,
' Date, Boolean, Decimal or Double instead of boxed Object values. Each property getter indexes
' the row by a DataColumn object taken from the row's table reference and converts the boxed value
' with CType. When the cell holds DBNull, that conversion throws InvalidCastException, and the
' getter rethrows it as a StrongTypingException naming the column and table. Each setter writes
' straight through the DataRow indexer, so the table's column events, constraints and row-state
' tracking all see the change. The three methods at the end test for DBNull in the qStockCode1 and
' qEqtLink columns or store DBNull in qStockCode1, and Option Strict Off lets the Object-to-typed
' CType conversions compile without extra narrowing checks.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat this accessor as non-user code, so with
            ''' Just My Code enabled, stepping passes over it. GeneratedCode records the
            ''' TypedDataSetGenerator tool that emitted it. Every member below carries the same pair
            ''' of attributes, and the same get/try/cast/catch and set-through-indexer shape.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    ' The Try wraps only the read and cast. If the qIssuerCode cell holds
                    ' DBNull.Value, the Visual Basic conversion from Object to String raises
                    ' InvalidCastException, which the Catch below turns into a typed error. A
                    ' stored empty string is a real value and comes back as "" with no exception.
                    Try 
                        ' Indexing by the DataColumn object avoids a lookup by column name. The
                        ' indexer returns the row's default version: the Proposed value while a
                        ' BeginEdit is open, otherwise the Current value. A row that has been
                        ' deleted cannot be read this way and throws from the indexer, before any
                        ' cast happens.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is passed as the inner exception, so
                        ' its message and stack stay available. Code that may meet missing values
                        ' should test the cell with the row's IsNull on the same column before
                        ' reading, rather than relying on catching this exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events, so any handler attached there runs on every set.
                    ' Outside an open BeginEdit, the assignment also moves an Unchanged row to
                    ' Modified, which a later update will pick up.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        ' qKLSESector is read as a 16-bit Short, so its range is -32768 to 32767.
                        ' A DBNull cell fails this CType just as qIssuerCode does and is reported
                        ' by the Catch below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetEqtHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value parameter is already a Short, so any narrowing happens at the
                    ' caller. With Option Strict On in the calling code, passing an Integer of
                    ' 40000 needs an explicit CShort, and that conversion throws OverflowException
                    ' before this setter runs.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector1() As Short
                Get
                    Try 
                        ' qIntSector1 uses the same Short conversion as qKLSESector. A stored zero
                        ' is an ordinary value and returns 0, while a DBNull cell throws. The two
                        ' cases stay distinct and are never merged into a default.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSector1Column),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing a Short here goes through the same indexer path as every other
                    ' setter, so the row's state and the table events change even when the new
                    ' value equals the old one.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSector1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        ' qAssetAccType is returned exactly as stored. Nothing here trims it,
                        ' checks its length or normalises its case, so any padding the data source
                        ' left in the cell reaches the caller unchanged.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvLorvoVexPositionMstHstGetEqtHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' StockCurrency follows the same String pattern. Only a DBNull cell raises
                        ' the StrongTypingException. Any text, including an empty string, is
                        ' returned as is.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetEqtHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        ' qCountryID is read like the other String columns. Callers comparing it
                        ' against codes must handle case and padding themselves, because the
                        ' getter returns the raw stored text.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCountryIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvLorvoVexPositionMstHstGetEqtHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCountryIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        ' Inactive is returned as whatever Short is stored. Nothing in this
                        ' accessor restricts it to 0 or 1, so code that treats it as a flag should
                        ' decide how to handle other values.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.InactiveColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.InactiveColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Try 
                        ' StockCycle converts the boxed cell to a 32-bit Integer, with range
                        ' -2147483648 to 2147483647. A DBNull cell throws here rather than reading
                        ' as 0.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvLorvoVexPositionMstHstGetEqtHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Try 
                        ' LowCostMV is also read as an Integer through CType. A missing value
                        ' surfaces as StrongTypingException, so a sum over many rows stops at the
                        ' first DBNull cell unless each row is checked with IsNull first.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LowCostMVColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LowCostMVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Try 
                        ' ListedFlag is a Short like Inactive, and the getter does no range check.
                        ' For example, a stored 2 comes back as 2, not as True or False.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ListedFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ListedFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Try 
                        ' IslamicFlag uses the same unrestricted Short conversion. Whether a row
                        ' is flagged therefore depends on how callers compare the returned number.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IslamicFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IslamicFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate1() As Date
                Get
                    Try 
                        ' KeyInDate1 is a Date, which is System.DateTime. DBNull has no DateTime
                        ' equivalent, so a missing date is never turned into DateTime.MinValue
                        ' here; it always raises the StrongTypingException below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDate1Column),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDate1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy1() As String
                Get
                    Try 
                        ' KeyInBy1 is returned as stored text, with the same DBNull handling as
                        ' the other String columns.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInBy1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInBy1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebatableFlag() As Boolean
                Get
                    Try 
                        ' RebatableFlag is a Boolean, but a DBNull cell does not read as False; it
                        ' throws. A caller that needs three states (True, False, unknown) must
                        ' test IsNull on this column before reading.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebatableFlagColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebatableFlag' in table 'pvLorvoVexPositionMstHstGetEqtHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebatableFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateFeeRate() As Decimal
                Get
                    Try 
                        ' RebateFeeRate uses Decimal, a base-10 type. A rate such as 0.0015 is
                        ' stored and returned exactly, unlike the Double columns further down.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebateFeeRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'pvLorvoVexPositionMstHstGetEqtHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebateFeeRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IDSource() As Integer
                Get
                    Try 
                        ' IDSource is read as an Integer. The getter neither validates it nor
                        ' resolves it against another table; it only unboxes the stored number.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IDSourceColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IDSource' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IDSourceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink1() As String
                Get
                    Try 
                        ' qEqtLink1 is a separate column from qEqtLink, which IsqEqtLinkNull tests
                        ' below. A null check on one says nothing about the other.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qEqtLink1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qEqtLink1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaidUpCapital() As Double
                Get
                    Try 
                        ' PaidUpCapital is a Double, a binary floating-point type, so decimal
                        ' fractions such as 0.1 are held approximately. Comparing two amounts for
                        ' equality may need a tolerance instead of =.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PaidUpCapitalColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaidUpCapital' in table 'pvLorvoVexPositionMstHstGetEqtHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PaidUpCapitalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitTrust() As String
                Get
                    Try 
                        ' UnitTrust is read as a String, not a Boolean or a number. Whatever text
                        ' marks a unit trust is returned verbatim for the caller to interpret.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnitTrustColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitTrust' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnitTrustColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockType() As String
                Get
                    Try 
                        ' qStockType follows the String pattern: DBNull throws, and any other
                        ' stored text, empty or not, is returned unchanged.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockType' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board1() As String
                Get
                    Try 
                        ' Board1 is returned as stored text, with the same
                        ' DBNull-to-StrongTypingException handling.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.Board1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Board1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.Board1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranCall() As Short
                Get
                    Try 
                        ' TranCall is a Short read without any range or meaning check, so every
                        ' value in -32768 to 32767 passes through untouched.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TranCallColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranCall' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TranCallColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Exchange() As String
                Get
                    Try 
                        ' Exchange is read as a String. Callers matching it against fixed codes
                        ' get no trimming or case folding from this getter.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExchangeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Exchange' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExchangeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherCode1() As String
                Get
                    Try 
                        ' OtherCode1 and OtherCode2 are independent String columns. A DBNull in
                        ' one does not affect reading the other.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.OtherCode1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OtherCode1' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.OtherCode1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherCode2() As String
                Get
                    Try 
                        ' Like OtherCode1, this getter throws only for DBNull and returns any
                        ' other text unchanged.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.OtherCode2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OtherCode2' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.OtherCode2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignStock() As Short
                Get
                    Try 
                        ' ForeignStock is a Short like the other flag-style columns. The getter
                        ' returns the raw number and leaves its interpretation to the caller.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ForeignStockColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ForeignStock' in table 'pvLorvoVexPositionMstHstGetEqtHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ForeignStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExercisePrice() As Double
                Get
                    Try 
                        ' ExercisePrice is a Double, so it is subject to binary rounding. For
                        ' example, a price entered as 1.10 may come back as a nearby binary value
                        ' when printed at full precision.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExercisePriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExercisePrice' in table 'pvLorvoVexPositionMstHstGetEqtHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExercisePriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExerciseDate() As Date
                Get
                    Try 
                        ' ExerciseDate is a DateTime. The getter returns it with whatever
                        ' time-of-day and Kind were stored, without converting time zones or
                        ' truncating to a date.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExerciseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExerciseDate' in table 'pvLorvoVexPositionMstHstGetEqtHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExerciseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParVal() As Double
                Get
                    Try 
                        ' ParVal is read as a Double through the same CType path, with DBNull
                        ' mapped to StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ParValColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ParVal' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ParValColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate1() As Date
                Get
                    Try 
                        ' MaturityDate1 follows the Date pattern. A row with no maturity date
                        ' stored throws here, so callers should use IsNull on this column for
                        ' instruments that may lack one.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDate1Column),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate1' in table 'pvLorvoVexPositionMstHstGetEqtHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDate1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EqtCustAddDesc() As String
                Get
                    Try 
                        ' EqtCustAddDesc is returned as stored text and may be long or empty. Only
                        ' DBNull raises the exception.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.EqtCustAddDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EqtCustAddDesc' in table 'pvLorvoVexPositionMstHstGetEqtHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.EqtCustAddDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCode1Null() As Boolean
                ' IsNull returns True only when the cell holds DBNull.Value, while an empty string
                ' or a zero gives False. Checking this first is how a caller avoids the
                ' StrongTypingException that a typed getter would throw for the same cell.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCode1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCode1Null()
                ' Convert.DBNull is the DBNull.Value singleton. Storing it goes through the
                ' indexer like any setter, so events fire and the row state changes, and
                ' afterwards IsqStockCode1Null returns True. If the column's AllowDBNull is False,
                ' the assignment throws NoNullAllowedException instead.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCode1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqEqtLinkNull() As Boolean
                ' The check is against qEqtLink, not qEqtLink1. It returns True only for a DBNull
                ' cell in that column.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qEqtLinkColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
