Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when only user code
            ''' is being debugged, so a break on a bad value lands in the caller rather than inside
            ''' the property. Every member below carries the same pair of attributes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    ' Only InvalidCastException is caught. A DBNull cell cannot be converted to
                    ' String, so a null value surfaces here. Other failures pass through as their
                    ' own exception types, such as reading a row that has been deleted.
                    Try 
                        ' The cell is read through the column object, not by name, so no name
                        ' lookup happens on each read. The row indexer refuses a column object
                        ' that belongs to another table.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names the column and table literally and always says DBNull,
                        ' whatever made the cast fail. If the column or table is renamed, this
                        ' text must be edited too, or the message will point at the old name.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignment goes through the DataRow indexer, so it raises ColumnChanging and
                    ' ColumnChanged. On an attached row outside BeginEdit it also marks an
                    ' Unchanged row as Modified. The indexer refuses, with ArgumentException, a
                    ' value the column's type cannot store, and the row is left as it was.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBndLink reads and writes the same way as qEqtLink above, but only through
            ''' qBndLinkColumn. Changing one link property never changes another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    ' The Try covers only the read and the cast. The StrongTypingException raised
                    ' in the Catch is outside any handler here, so it goes straight to the caller.
                    Try 
                        ' CType from Object to String uses the Visual Basic runtime conversion. A
                        ' non-string value in the cell, such as a boxed Integer 42, comes back as
                        ' the text "42" instead of failing, so only DBNull or a value with no
                        ' string conversion reaches the Catch.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The caught InvalidCastException becomes the InnerException. A handler
                        ' that catches StrongTypingException can still inspect the original cast
                        ' failure there.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value goes to the indexer with no trimming or length test. If the column
                    ' has a MaxLength, the indexer enforces it and throws ArgumentException for
                    ' longer text, leaving the old value in place.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCshLink writes only qCshLinkColumn. Code that must fill both cash link columns has
            ''' to set qCshLink and qCshLink1 separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The literal is split only to shorten the source line. The message still
                        ' reads as one unbroken table name, and the break falls at a different
                        ' character in each property.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside BeginEdit the assignment is held as the row's Proposed version until
                    ' EndEdit. CancelEdit discards it and the earlier value returns.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        ' The getter offers no Nothing result for a missing link. Where qDerLink
                        ' may be absent, test IsNull on qDerLinkColumn before reading it.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing to a row that has been deleted makes the indexer throw
                    ' DeletedRowInaccessibleException, so this setter cannot put a value back into
                    ' a deleted row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ISINCode is a plain String column. The getter does no format or length check, so any
            ''' text stored in the cell is returned as stored, including surrounding spaces.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the table has a unique constraint on this column and enforces
                    ' constraints, a duplicate value makes the indexer throw ConstraintException
                    ' outside an edit. The old value stays.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetClass is read and written as free text. No list of allowed values is checked
            ''' here, so any validation must come from the column settings or from the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName follows the common String pattern. ColumnChanging is raised before the
            ''' value is stored, so a handler there can reject the new name by throwing, and the row
            ''' keeps its old value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A ColumnChanging handler may replace the value through ProposedValue. The
                    ' stored StockName can therefore differ from the string passed to this setter.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' The indexer without a version argument reads the Default version. During
                        ' an unfinished BeginEdit that is the Proposed value, so this getter
                        ' returns the edited Description before EndEdit is called.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr2() As String
                Get
                    Try 
                        ' Nothing is cached in the row object. Each call reads the cell again, so
                        ' a change made through the indexer elsewhere shows up on the next read.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                                "eMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IssuedSize accepts any Double, including NaN and the infinities. These are ordinary
            ''' values to this property and pass through the getter and setter unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    ' A stored Decimal or Integer such as 1500 converts through CType to 1500.0. A
                    ' numeric string such as "12.5" is parsed, and text that is not a number
                    ' throws InvalidCastException, which the Catch reports with the DBNull
                    ' message.
                    Try 
                        ' A Double has no Nothing to fall back on, so a DBNull IssuedSize always
                        ' throws here. Where the value may be absent, test IsNull on
                        ' IssuedSizeColumn before reading this property.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter itself does no range or type check. The column's own DataType
                    ' decides whether the boxed Double can be stored.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qIssuerCode is stored as text, so leading zeros in a code survive. Reading the
            ''' column through a numeric type would drop them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'spGetMissOutMaturedCshHoldingToG"& _ 
                                "enerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    ' A wider number in the cell, such as a boxed Integer 70000, makes CType to
                    ' Short throw OverflowException. The Catch does not handle that type, so the
                    ' caller sees OverflowException rather than StrongTypingException.
                    Try 
                        ' A DBNull qKLSESector throws rather than yielding 0, so a returned 0 is
                        ' always a stored zero and never an absent value.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Short, whose range is -32768 to 32767. A caller holding
                    ' an Integer such as 40000 gets an OverflowException at the conversion to
                    ' Short, before the row is touched.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expr3 is a numeric column of its own. Nothing in this row ties it to Expr2, which is
            ''' a separate String column with its own setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr3() As Short
                Get
                    Try 
                        ' Expr3 follows the same rule as the other Short columns: DBNull throws
                        ' and never reads as 0.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                                "eMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Short is boxed before it reaches the indexer. If the column's DataType
                    ' is wider, the indexer converts it, so a written 12 reads back as 12.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetAccType is stored as given. Differences of letter case or spacing are kept as
            ''' distinct values, because the property compares nothing against a set of account
            ''' types.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'spGetMissOutMaturedCshHoldingTo"& _ 
                                "GenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCurrency is stored exactly as passed in. No case rule is applied, so "usd" and
            ''' "USD" are different values in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCountryID is read and written as a String, so comparisons on it are text
            ''' comparisons: "10" orders before "9".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        ' Inactive is a Short, not a Boolean. The getter hands back the stored
                        ' number unchanged, so callers decide which values count as inactive.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No value is normalized when written. A stored 1 and a stored -1 stay
                    ' different numbers to this property and to any caller that compares them.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Try 
                        ' StockCycle is an Integer. As with the Short columns, an absent value
                        ' throws instead of returning 0.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer setter accepts any value from -2147483648 to 2147483647. Nothing
                    ' here limits StockCycle to positive or small values.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Try 
                        ' Should the cell hold a fractional number, CType rounds it to the nearest
                        ' even whole number: 10.5 reads as 10 and 11.5 as 12.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ListedFlag is a Short. Under Visual Basic conversion a Boolean cell would read True
            ''' as -1, so code that tests this flag should compare against the numbers actually
            ''' stored rather than assume 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IslamicFlag is read and written as a Short, like ListedFlag. Setting it to 0 stores
            ''' a real zero, which differs from a cell cleared to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecKeyInDate() As Date
                Get
                    ' If the cell held text, CType to Date would parse it with the current
                    ' culture. The day and month order of such a string could then read
                    ' differently on different machines.
                    Try 
                        ' A DBNull SecKeyInDate throws here. The getter never substitutes
                        ' Date.MinValue or any other placeholder, so every date it returns was
                        ' stored in the row.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecKeyInDate' in table 'spGetMissOutMaturedCshHoldingToG"& _ 
                                "enerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter itself keeps the time part and does not convert between local
                    ' time and UTC. Any such conversion comes from the column's DateTimeMode.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SecKeyInBy and SecKeyInDate are independent columns. Setting one leaves the other
            ''' unchanged, so code that records both must set each explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecKeyInBy() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecKeyInBy' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink1() As String
                Get
                    Try 
                        ' qCshLink1 has its own column object, separate from qCshLink. Setting one
                        ' leaves the other unchanged.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink1' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' After the indexer stores the value it raises ColumnChanged, so listeners see the new
            ''' qCPCode only once it is already in the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshType() As String
                Get
                    Try 
                        ' qCshType comes back as the exact stored text. Any case-insensitive
                        ' matching against expected types is left to the caller.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshType' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignBnk() As Short
                Get
                    Try 
                        ' ForeignBnk is a Short flag read as a number. A DBNull cell throws, so an
                        ' absent flag is never reported as 0.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ForeignBnkColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ForeignBnk' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing 0 stores a zero. No typed setter accepts DBNull, so to record an
                    ' absent flag, assign DBNull through the indexer on ForeignBnkColumn.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ForeignBnkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Basis() As Integer
                Get
                    Try 
                        ' Basis comes back as an Integer. A Decimal cell such as 12.0 converts to
                        ' 12 without error, because CType applies the runtime numeric conversion.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BasisColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Basis' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshMstAccruedValuation is stored and returned as a whole number. The property does
            ''' no range or lookup check, so any Integer value is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshMstAccruedValuation() As Integer
                Get
                    Try 
                        ' DBNull makes this cast throw InvalidCastException, which becomes
                        ' StrongTypingException. A stored number beyond the Integer range, such as
                        ' a boxed Long 3000000000, throws OverflowException instead, which passes
                        ' through uncaught.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CshMstAccruedValuationColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CshMstAccruedValuation' in table 'spGetMissOutMaturedCsh"& _ 
                                "HoldingToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CshMstAccruedValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsqMasterFlagNull and SetqMasterFlagNull work as a pair on qMasterFlagColumn. The
            ''' Sub writes DBNull, this function reports it, and both reach the column through the
            ''' same table reference the properties use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterFlagNull() As Boolean
                ' Returns True only when the cell holds DBNull. Use this test before reading
                ' qMasterFlag from the row, because a typed read of a DBNull cell fails.
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterFlagColumn)
            End Function
            
            ''' <summary>
            ''' If qMasterFlagColumn does not allow DBNull, clearing it throws
            ''' NoNullAllowedException on an attached row outside an edit, and the stored value is
            ''' kept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterFlagNull()
                ' Convert.DBNull is DBNull.Value, so IsqMasterFlagNull returns True afterwards.
                ' The write goes through the row indexer, so it raises the same change events and
                ' RowState change as any setter.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Any stored value, including Date.MinValue, counts as not null. Only DBNull makes
            ''' this function return True, so a placeholder date cannot pass for absence.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsHistoryDateNull() As Boolean
                ' Reads the current version of the row. On a deleted row this throws instead of
                ' answering.
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.HistoryDateColumn)
            End Function
            
            ''' <summary>
            ''' Calling this twice is harmless. The second call stores DBNull again and still raises
            ''' the column change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetHistoryDateNull()
                ' Clears HistoryDate to DBNull rather than to a default date, so IsHistoryDateNull
                ' returns True afterwards and no placeholder date stands in for absence.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.HistoryDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsqMasterIDNull is the guard before any typed read of qMasterID. A False result
            ''' means only that the cell holds some value, not that the value is usable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' Same rule as the other null checks: True only for DBNull, and it reads the row's
                ' current version.
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' Clearing qMasterID touches only this column. Every other column of the row keeps its
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' After this, qMasterID reads as DBNull through the row indexer, and
                ' IsqMasterIDNull returns True.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This check does not throw for DBNull. It is the way to inspect qProductType without
            ''' triggering the conversion that a typed read performs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqProductTypeNull() As Boolean
                ' Test this before any typed read of qProductType, since a DBNull cell cannot be
                ' converted.
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn)
            End Function
            
            ''' <summary>
            ''' Afterwards IsqProductTypeNull returns True until a new value is written to
            ''' qProductTypeColumn through the indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqProductTypeNull()
                ' Clearing goes through the row indexer, so change events fire and an Unchanged
                ' row becomes Modified.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This check reads the cell without converting it, so it never throws
            ''' InvalidCastException. Only the indexer's own row-state exceptions can come out of
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseDateNull() As Boolean
                ' Only checks PurchaseDate. To clear it, assign Global.System.Convert.DBNull
                ' through the row indexer on PurchaseDateColumn, as the Set...Null subs above do
                ' for their columns.
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseDateColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
