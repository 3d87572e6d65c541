' Exposes each column of one result row from the spGetMissOutMaturedCshHoldingToGenerateMaturity
' table as a typed property, nested inside the DsProGenBo dataset so callers read and write fields
' by name instead of through an untyped column lookup. Every property takes the same path: it asks
' the owning table field for its DataColumn, passes that column to the DataRow indexer, and
' converts the boxed Object result to the declared type with CType. A stored DBNull cannot become
' a String, Short, Integer, Double or Date, so each getter turns the resulting
' InvalidCastException into a StrongTypingException that names the column. Setters write straight
' back through the same indexer, so the row and its table share a single store of values.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Short-typed view of the iDelta column. Like every accessor in this class it carries
            ''' DebuggerNonUserCode, so the debugger steps over it by default and a failed read
            ''' surfaces in the calling code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' The Try covers only the read and the cast. The setter below has no such
                    ' wrapper, so any error the DataRow raises while storing a value reaches the
                    ' caller unchanged.
                    Try 
                        ' Me(column) returns the boxed Object held for this row's current version,
                        ' and CType unboxes it. A stored Int16 of 3 comes back as 3.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' DBNull cannot convert to Short, so the cast failure is rethrown with the
                        ' column and table named. Callers that must tolerate missing values have
                        ' to test the cell for DBNull before reading this property. The two
                        ' literals joined with & split the table name only in source; the message
                        ' text is continuous.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iDelta' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Short can never carry DBNull, so assigning Nothing here stores 0 rather
                    ' than clearing the cell. Writing through the indexer also raises the table's
                    ' column-change events and updates the row state, as any other DataRow edit
                    ' does.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date-typed view of the KeyInDate column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' CType on an Object goes through the Visual Basic date conversion, so a
                        ' boxed DateTime passes straight through, while DBNull fails with
                        ' InvalidCastException.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps that cast failure. The original exception stays reachable as
                        ' InnerException for anyone checking what the cell actually held.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Date is a value type, so Nothing arrives here as the earliest representable
                    ' date, 1 January of year 1. It is stored as that date, not as DBNull.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of KeyInBy. Its declared type could hold Nothing, yet the getter never
            ''' returns Nothing for a DBNull cell; it throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' Visual Basic's Object-to-String conversion rejects DBNull with
                        ' InvalidCastException rather than returning an empty string, and that
                        ' rejection is what drives the Catch below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' For a row whose KeyInBy cell is DBNull, the caller receives a
                        ' StrongTypingException that reads "The value for column 'KeyInBy' in
                        ' table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is DBNull."
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The string is handed to the DataRow as it is. Any length or type rule
                    ' belongs to the column definition held by the table, not to this setter.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expr1 is read and written the same way as KeyInBy. Only the DataColumn fetched from
            ''' the table differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Expr1() As String
                Get
                    Try 
                        ' The column is fetched through the table field on every call, so the
                        ' accessor follows whichever DataColumn that field holds at that moment.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' Same DBNull wrapping as the other string properties. Only
                        ' InvalidCastException is caught, so any other exception from the indexer
                        ' passes through unchanged.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes into the row's proposed or current version, depending on whether an
                    ' edit is open on the row; the indexer decides this, not the property.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qEqtLink column, built exactly like the other string accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Try 
                        ' A non-null cell holding a boxed String is returned by reference after
                        ' the CType conversion.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Raised only when the cast fails, which for a string column means the
                        ' cell held DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer can fire validation handlers attached to the
                    ' table's column events before the value is kept.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qBndLink column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Try 
                        ' Reads the same row version as the other getters, so qBndLink and its
                        ' neighbouring link columns stay consistent with one another within one
                        ' row.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names qBndLink so a caller can tell which of the similar
                        ' link columns was empty.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the value under qBndLinkColumn. The sibling link properties each
                    ' write their own column and never touch this one.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qCshLink column. A separate qCshLink1 property further down reads
            ''' a different column, and the two are not linked by any code here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        ' CType succeeds for any non-DBNull string the row holds, including an
                        ' empty string, which is returned as is.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Distinguishes a missing qCshLink, which throws, from an empty one, which
                        ' does not.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing assigned here is passed to the indexer without conversion, because
                    ' String is a reference type.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qDerLink column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        ' Same unbox-and-convert path as the other link getters.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Carries the original cast failure as its inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting the same value again still goes through the indexer and its events;
                    ' no equality check happens here.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the ISINCode column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        ' Returns the stored text unchanged; no trimming or case change is
                        ' applied.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Reading ISINCode from a row where that cell is DBNull yields this
                        ' exception with the column name ISINCode in the message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the text into ISINCodeColumn of this row only. Other rows in the
                    ' table are unaffected.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qAssetClass column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' CType on a string cell is a no-op conversion; the real work is the
                        ' DBNull check it enforces.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapped the same way as every other column; the table name is split
                        ' across two literals only to fit the line.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the value through the row indexer, the only write path this class
                    ' offers.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the StockName column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        ' Follows the same lookup path: table field, then DataColumn, then row
                        ' indexer.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message blames DBNull because that is the only value a string
                        ' conversion from the cell rejects.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes StockName into this row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the Description column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' Returns the stored text exactly, with no formatting.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Raised for a DBNull Description, with the underlying cast error kept as
                        ' InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                                "teMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assigned string goes to DescriptionColumn through the indexer.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of Expr2. It is independent of Expr1 and Expr3, each of which reads its
            ''' own column and type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Expr2() As String
                Get
                    Try 
                        ' Same string conversion as Expr1, applied to Expr2Column.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' Column-specific message so a failure points at Expr2 rather than at
                        ' another Expr column.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes into Expr2Column only.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double-typed view of the IssuedSize column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    Try 
                        ' CType from Object to Double converts any boxed numeric. A boxed Double
                        ' of 1500000 returns 1500000, and a boxed Decimal is widened to Double,
                        ' possibly losing precision past about fifteen significant digits.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' DBNull has no Double equivalent, so a missing IssuedSize is reported
                        ' here rather than read as 0.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                                "eMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0.0, because Double is a value type, so a zero size
                    ' and an empty cell cannot both be written through this setter.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qIssuerCode column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        ' Standard string read; DBNull is the only value that fails.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Names qIssuerCode in the message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                                "teMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the issuer code text into this row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short-typed view of the qKLSESector column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        ' If the cell held a boxed Integer such as 40000, the conversion to Short
                        ' would raise OverflowException. That exception is not caught by the Catch
                        ' below and reaches the caller unwrapped.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' Only the DBNull case is reworded. Out-of-range numbers surface with
                        ' their own exception type, as noted on the read above.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                                "teMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Short value is passed to the indexer, so the stored number always fits in
                    ' -32768 to 32767.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short-typed view of the Expr3 column, unlike Expr1 and Expr2, which are strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Expr3() As Short
                Get
                    Try 
                        ' Same narrowing conversion as the other Short properties.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column),Short)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapped DBNull failure naming Expr3.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing assigned here stores 0.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qAssetAccType column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        ' Returns the stored text as is.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Message names qAssetAccType and this table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the value into qAssetAccTypeColumn.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the StockCurrency column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' No lookup or validation of the currency text happens here; the raw cell
                        ' value is returned.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Thrown only for a DBNull StockCurrency.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores whatever text is assigned, with no validation.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qCountryID column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        ' Standard string read through the row indexer.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Names qCountryID in the message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the country identifier into this row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Inactive is exposed as a Short, not a Boolean, so callers compare it numerically and
            ''' any value the cell holds is passed on unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        ' A boxed Int16 of 1 returns 1; a value of 0 returns 0. No mapping to True
                        ' or False happens here.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' A DBNull Inactive cannot default to 0 and is reported instead.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing writes 0, so an empty flag cannot be written back through
                    ' this setter.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer-typed view of the StockCycle column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Try 
                        ' CType to Integer accepts narrower boxed numerics such as Int16. A boxed
                        ' Int64 beyond the Integer range raises OverflowException, which is not
                        ' wrapped.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapped DBNull failure naming StockCycle.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing becomes 0 before it reaches the row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer-typed view of the LowCostMV column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Try 
                        ' Same Integer conversion as StockCycle, applied to LowCostMVColumn.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Message names LowCostMV.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the integer into LowCostMVColumn.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ListedFlag is a Short rather than a Boolean, so callers compare it to numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Try 
                        ' Returns the stored number exactly; no normalisation to 0 or 1 is done.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' A DBNull ListedFlag is reported rather than treated as 0.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short-typed view of the IslamicFlag column, read and written exactly like
            ''' ListedFlag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Try 
                        ' Same narrowing conversion to Short.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' Message names IslamicFlag.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                                "eMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the flag value into this row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date-typed view of SecKeyInDate, a second Date column read independently of
            ''' KeyInDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SecKeyInDate() As Date
                Get
                    Try 
                        ' Uses the same Visual Basic date conversion as KeyInDate.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' A DBNull SecKeyInDate is reported here, so callers must check for DBNull
                        ' first when that date may be absent.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecKeyInDate' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing stores 1 January of year 1 rather than DBNull.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the SecKeyInBy column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SecKeyInBy() As String
                Get
                    Try 
                        ' Standard string read; the value is independent of KeyInBy.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Message names SecKeyInBy.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SecKeyInBy' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the text into SecKeyInByColumn.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qCshLink1, a column separate from qCshLink that is read through its
            ''' own DataColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qCshLink1() As String
                Get
                    Try 
                        ' Reads qCshLink1Column, not qCshLinkColumn, so the two properties can
                        ' hold different values in the same row.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' Message names qCshLink1, which keeps its failures distinguishable from
                        ' those of qCshLink.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink1' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing here leaves qCshLink untouched.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qCPCode column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        ' Standard string read through the row indexer.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapped DBNull failure naming qCPCode.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                                "urity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the code into this row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of the qCshType column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qCshType() As String
                Get
                    Try 
                        ' Returns the stored text; no checks on allowed values happen here.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Message names qCshType.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshType' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores any string passed in; the column definition, not this setter, decides
                    ' what is accepted.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ForeignBnk is a Short, so callers test it numerically like the other flag columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ForeignBnk() As Short
                Get
                    Try 
                        ' Same narrowing conversion to Short as the other flags.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ForeignBnkColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' A DBNull ForeignBnk is reported rather than read as 0.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ForeignBnk' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                                "eMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing is stored as 0.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ForeignBnkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer-typed view of the Basis column, the last accessor of this row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Basis() As Integer
                Get
                    Try 
                        ' Converts the boxed cell to Integer. A boxed Int16 of 365 returns 365,
                        ' while DBNull fails and is wrapped below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BasisColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Message names Basis and this table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Basis' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                                "urity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing assigned here stores 0, and the write goes through the same indexer
                    ' and events as every other setter in this class.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BasisColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
