Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetPlacementandProposeDealRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed row accessors for three tables of the DsProCshFo DataSet. Each one reads and
            ''' writes its own table's columns through the DataRow indexer, using column objects
            ''' held by a reference to the owning typed table. In sp_GetPlacementandProposeDealRow
            ''' and sp_FENNODEXCashFlowRPFPCBCCRow, every getter casts the stored Object to its CLR
            ''' type and turns an InvalidCastException into StrongTypingException. Their columns
            ''' also get an Is...Null test paired with a Set...Null that writes DBNull, so callers
            ''' test first and read second on any column that may be empty.
            ''' TmpCYDATRAWithdrawalProcessRow casts with no guard. The two constructors here are
            ''' Friend and take a DataRowBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SourceBankAccNo() As String
                Get
                    ' Only InvalidCastException is caught. Any other failure of the indexer passes
                    ' to the caller unchanged, such as DeletedRowInaccessibleException when the
                    ' row has been deleted and has no current version.
                    Try 
                        ' CType of a DBNull to String throws InvalidCastException. The catch
                        ' rethrows it as StrongTypingException naming the column and table, with
                        ' the cast error as inner exception. Test IsSourceBankAccNoNull before
                        ' reading a column that may be empty.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.SourceBankAccNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names the column and table as fixed text, so it does not
                        ' follow a change to the column's name made elsewhere. Passing the cast
                        ' error as the inner exception keeps its stack for diagnosis.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SourceBankAccNo' in table 'sp_GetPlacementandProposeDeal' is " &  _
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the current version of the column. On an Unchanged row this makes
                    ' RowState Modified, so the change is picked up the next time the DataSet's
                    ' changes are collected.
                    Me(Me.tablesp_GetPlacementandProposeDeal.SourceBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter and setter address the same column object, so the getter returns what the
            ''' setter last wrote, unless SetExchgRateSFNull has stored DBNull in between.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' A Double cannot be Nothing, so this getter has no way to return a missing
                    ' value and can only raise an exception for DBNull.
                    Try 
                        ' Double holds the rate as a binary fraction, so a rate such as 0.1 is
                        ' stored only approximately. A value read back can differ from the entered
                        ' one in its last digits.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.ExchgRateSFColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Wrapping the failure gives callers one exception type to handle for an
                        ' empty column, whatever the column's CLR type.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateSF' in table 'sp_GetPlacementandProposeDeal' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Storing a Double into the column keeps its binary value as given; no
                    ' rounding is applied here.
                    Me(Me.tablesp_GetPlacementandProposeDeal.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns the stored text exactly, with no trimming or case change, and the
            ''' setter writes it back the same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    ' The try block holds only the cast, so the catch guards that one conversion
                    ' and nothing else.
                    Try 
                        ' A DBNull code throws StrongTypingException here; an empty string is a
                        ' different value and reads back normally.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.CustodianCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' No fallback value is applied here. A caller that prefers a default over
                        ' an exception tests IsCustodianCodeNull and picks the default itself.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianCode' in table 'sp_GetPlacementandProposeDeal' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes go through the DataRow indexer, so the owning table raises
                    ' ColumnChanging and ColumnChanged for this assignment, and a handler there
                    ' can see or reject the value.
                    Me(Me.tablesp_GetPlacementandProposeDeal.CustodianCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Uploaded is typed String, so the row neither parses nor validates its content; any
            ''' comparison against particular values is done by callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Uploaded() As String
                Get
                    ' The indexer without a DataRowVersion returns the default version: the
                    ' proposed value while the row is inside BeginEdit, otherwise the current one.
                    Try 
                        ' Same DBNull rule as the other String columns: IsUploadedNull
                        ' distinguishes a missing value from any stored string.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.UploadedColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' With Just My Code enabled, the debugger treats this DebuggerNonUserCode
                        ' getter as non-user code, so the exception is reported at the calling
                        ' line.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'sp_GetPlacementandProposeDeal' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Inside BeginEdit/EndEdit, the assignment stores a proposed value. That value
                    ' becomes current only at EndEdit and is dropped by CancelEdit.
                    Me(Me.tablesp_GetPlacementandProposeDeal.UploadedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RolloverFlag is an Integer rather than a Boolean, so the row accepts any Integer
            ''' value; no 0/1 range is enforced here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RolloverFlag() As Integer
                Get
                    ' With Option Strict Off, CType uses the Visual Basic conversion routines. A
                    ' stored value of another numeric type is converted rather than rejected, and
                    ' one outside the Integer range throws OverflowException, which this catch
                    ' does not handle.
                    Try 
                        ' Integer cannot be Nothing, so a missing RolloverFlag shows only through
                        ' IsRolloverFlagNull. Reading it while it holds DBNull throws
                        ' StrongTypingException.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.RolloverFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' A caller that catches InvalidCastException will not see this failure,
                        ' because it arrives wrapped; handle StrongTypingException or test
                        ' IsRolloverFlagNull first.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RolloverFlag' in table 'sp_GetPlacementandProposeDeal' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetPlacementandProposeDeal.RolloverFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tenor gets no unit or range check here; zero and negative values are stored and
            ''' returned as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tenor() As Integer
                Get
                    ' Nothing is cached in the row, so every read repeats the indexer lookup and
                    ' the conversion.
                    Try 
                        ' Integer value type: a cleared Tenor is detectable only with IsTenorNull.
                        ' Reading it while null throws rather than returning 0.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.TenorColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler written
                        ' for DataException also catches this one.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Tenor' in table 'sp_GetPlacementandProposeDeal' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer is boxed into the row's storage. A later SetTenorNull replaces
                    ' it with DBNull in the same column.
                    Me(Me.tablesp_GetPlacementandProposeDeal.TenorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other String accessors, this one does no length check. If the column has a
            ''' MaxLength, the DataColumn rejects overlong text with an exception on assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FIDealer() As String
                Get
                    ' The read never returns the original version. The value loaded from the
                    ' source is available only through the indexer overload that takes
                    ' DataRowVersion.Original.
                    Try 
                        ' Reads of a DBNull FIDealer throw; test IsFIDealerNull first when the
                        ' column may be empty.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.FIDealerColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Building and throwing this exception costs far more than calling
                        ' IsFIDealerNull, so code reading many optional rows should test first.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FIDealer' in table 'sp_GetPlacementandProposeDeal' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Assigning String.Empty stores an empty string, which IsFIDealerNull reports
                    ' as not null; only SetFIDealerNull makes the column DBNull.
                    Me(Me.tablesp_GetPlacementandProposeDeal.FIDealerColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' InterestRM holds a fractional amount as Decimal, whereas FoCshAccruedValuation
            ''' further down is an Integer and cannot keep a fraction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property InterestRM() As Decimal
                Get
                    ' With Option Strict Off this CType goes through the Visual Basic Decimal
                    ' conversion, so a stored Double or Integer is converted instead of rejected.
                    Try 
                        ' Decimal keeps base-10 amounts exact, so 1234.56 reads back as 1234.56.
                        ' Because Option Strict is Off, combining this with the Double ExchgRateSF
                        ' converts implicitly, without a compile error.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.InterestRMColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Apart from IsInterestRMNull, this exception is the only signal that the
                        ' amount is empty, because a Decimal getter cannot return Nothing.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'InterestRM' in table 'sp_GetPlacementandProposeDeal' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal unchanged, with the same scale and digits as passed in.
                    Me(Me.tablesp_GetPlacementandProposeDeal.InterestRMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Remarks is free text; this accessor imposes no format, and any rules about its
            ''' content are left to callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' Each getter has its own catch, so a missing Remarks affects only reads of
                    ' Remarks; the row's other columns stay readable.
                    Try 
                        ' Remarks follows the same rule: DBNull throws StrongTypingException, any
                        ' stored string including an empty one is returned.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.RemarksColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'sp_GetPlacementandProposeDeal' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Constraints such as AllowDBNull, MaxLength or unique keys are checked by the
                    ' DataColumn and DataTable during this assignment, not by the setter.
                    Me(Me.tablesp_GetPlacementandProposeDeal.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter takes an Integer, so only whole values reach the row. A caller compiled
            ''' with Option Strict Off that passes a Double gets Visual Basic banker's rounding
            ''' first: 2.5 becomes 2 and 3.5 becomes 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FoCshAccruedValuation() As Integer
                Get
                    ' The same Visual Basic conversion applies on read: a stored Double would be
                    ' rounded the same banker's way rather than truncated.
                    Try 
                        ' Stored and returned as Integer. A DBNull in this column throws
                        ' StrongTypingException instead of reading as 0.
                        Return CType(Me(Me.tablesp_GetPlacementandProposeDeal.FoCshAccruedValuationColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FoCshAccruedValuation' in table 'sp_GetPlacementandProposeDe"& _ 
                                "al' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value arrives already as an Integer, so the setter itself neither rounds
                    ' nor checks its range.
                    Me(Me.tablesp_GetPlacementandProposeDeal.FoCshAccruedValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' On a deleted row this test also throws DeletedRowInaccessibleException, since there
            ''' is no current version left to inspect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCshTrnIDNull() As Boolean
                ' DataRow.IsNull checks the current version of the value for DBNull. It returns
                ' True after SetqCshTrnIDNull and False once any value is written.
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qCshTrnIDColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull goes through the same indexer as a normal write. It raises
            ''' ColumnChanging and ColumnChanged, and it marks an Unchanged row Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCshTrnIDNull()
                ' Convert.DBNull is the same object as DBNull.Value. A column whose AllowDBNull is
                ' False rejects it with NoNullAllowedException, raised at EndEdit when the row is
                ' inside an edit.
                Me(Me.tablesp_GetPlacementandProposeDeal.qCshTrnIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull counts as null; any stored value, including an empty string or zero,
            ''' makes this return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Assigning DBNull.Value through the indexer has the same effect as this method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Inside BeginEdit, this test sees the proposed value, so its answer can change before
            ''' EndEdit commits the edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqTrnCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qTrnCodeColumn)
            End Function
            
            ''' <summary>
            ''' After CancelEdit, a null written here during the edit is discarded and the column
            ''' returns to its previous value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqTrnCodeNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.qTrnCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This test reads the row's own storage and makes no database round trip.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clearing qFundCode leaves every other column of the row as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A stored Rate of 0 is a real value, so this returns False; only DBNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.RateColumn)
            End Function
            
            ''' <summary>
            ''' On a Modified row, the original version of Rate keeps its loaded value after this
            ''' call; only the current version becomes DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRateNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.RateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the current or proposed version of MaturityPrinciple for DBNull; zero is not
            ''' null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityPrincipleNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.MaturityPrincipleColumn)
            End Function
            
            ''' <summary>
            ''' Like the other Set...Null methods, this one raises ColumnChanging first, so a
            ''' handler that throws there leaves the column unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityPrincipleNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.MaturityPrincipleColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests FaceValue for DBNull in the default version of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.FaceValueColumn)
            End Function
            
            ''' <summary>
            ''' Writing DBNull to FaceValue follows the column's AllowDBNull rule, the same as any
            ''' other null write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFaceValueNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.FaceValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns False for an empty string stored in SettCurrency; only DBNull counts as
            ''' null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.SettCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' Clears SettCurrency to DBNull; a later plain assignment replaces it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettCurrencyNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.SettCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTradeDateNull() As Boolean
                ' Date is a value type, so DBNull is the only way this row can hold no trade date;
                ' IsTradeDateNull is the test for it.
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.TradeDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTradeDateNull()
                ' Clearing the date stores DBNull, not a default Date value, so the null test
                ' stays the reliable check.
                Me(Me.tablesp_GetPlacementandProposeDeal.TradeDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' ValueDate follows the same rule as TradeDate: for a Date column, DBNull is the only
            ''' empty state, and this is its test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.ValueDateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull rather than a default Date, so IsValueDateNull stays the reliable
            ''' check afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueDateNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.ValueDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only while PayDate holds DBNull; a stored minimum Date value counts as a real
            ''' date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPayDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.PayDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears PayDate without touching the other date columns of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPayDateNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.PayDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks MaturityDate alone; no rule here relates it to TradeDate, ValueDate or
            ''' PayDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' No ordering between the date columns is enforced when one of them is cleared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.MaturityDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests qCshType for DBNull in the default version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCshTypeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qCshTypeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qCshType; it stays DBNull until a value is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCshTypeNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.qCshTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests qCPCode for DBNull; any stored value makes this return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qCPCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qCPCode to DBNull through the row indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the SourceBankAccNo getter: while this returns True the getter throws,
            ''' and while it returns False the getter returns the stored text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSourceBankAccNoNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.SourceBankAccNoColumn)
            End Function
            
            ''' <summary>
            ''' After this call, reading SourceBankAccNo throws StrongTypingException until new text
            ''' is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSourceBankAccNoNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.SourceBankAccNoColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only for DBNull; a rate of 0.0 counts as a stored value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchgRateSFNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.ExchgRateSFColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchgRateSFNull()
                ' After this call, reading ExchgRateSF throws StrongTypingException until a new
                ' rate is assigned.
                Me(Me.tablesp_GetPlacementandProposeDeal.ExchgRateSFColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' When this returns True, the CustodianCode getter throws instead of returning a
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCustodianCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.CustodianCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull, which is not the same as an empty string: the getter then throws
            ''' instead of returning "".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCustodianCodeNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.CustodianCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes a missing Uploaded value from any stored string, the empty string
            ''' included.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUploadedNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.UploadedColumn)
            End Function
            
            ''' <summary>
            ''' After this, the Uploaded getter throws until a value is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUploadedNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.UploadedColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRolloverFlagNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.RolloverFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRolloverFlagNull()
                ' After this call, reading RolloverFlag throws until a value is set again; no 0 is
                ' substituted.
                Me(Me.tablesp_GetPlacementandProposeDeal.RolloverFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The check to run before the Tenor getter, which has no default for a missing value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTenorNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.TenorColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTenorNull()
                ' Clears Tenor to DBNull, the only way to empty an Integer column through this
                ' row.
                Me(Me.tablesp_GetPlacementandProposeDeal.TenorColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The check to run before reading FIDealer on rows where it may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFIDealerNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.FIDealerColumn)
            End Function
            
            ''' <summary>
            ''' Empties FIDealer; the setter puts a value back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFIDealerNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.FIDealerColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsInterestRMNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.InterestRMColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetInterestRMNull()
                ' Clears the Decimal amount. IsInterestRMNull then returns True and the InterestRM
                ' getter throws.
                Me(Me.tablesp_GetPlacementandProposeDeal.InterestRMColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns False for an empty Remarks string; only DBNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRemarksNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.RemarksColumn)
            End Function
            
            ''' <summary>
            ''' Clears Remarks so its getter throws until new text is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRemarksNull()
                Me(Me.tablesp_GetPlacementandProposeDeal.RemarksColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets callers tell a missing FoCshAccruedValuation apart from a stored 0, which the
            ''' Integer getter alone cannot do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFoCshAccruedValuationNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.FoCshAccruedValuationColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFoCshAccruedValuationNull()
                ' Clears FoCshAccruedValuation to DBNull; the Integer getter then throws until a
                ' value is stored.
                Me(Me.tablesp_GetPlacementandProposeDeal.FoCshAccruedValuationColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_FENNODEXCashFlowRPFPCBCCRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Assigned only in the constructor and read by every accessor of this row to find
            ''' Column1; it keeps referring to the same table for the row's lifetime.
            ''' </summary>
            Private tablesp_FENNODEXCashFlowRPFPCBCC As sp_FENNODEXCashFlowRPFPCBCCDataTable
            
            ''' <summary>
            ''' Friend, so rows cannot be constructed outside this assembly. They are built from a
            ''' DataRowBuilder, which only the owning table supplies when it creates a new row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' DataRow's constructor takes the owning table and record from the builder, which
                ' is why the typed table can be read only after this call.
                MyBase.New(rb)
                ' MyBase.New must run first, because Me.Table refers to the owning table only
                ' after the builder has attached the row. The CType throws InvalidCastException
                ' unless that table is an sp_FENNODEXCashFlowRPFPCBCCDataTable. Every accessor
                ' below depends on this field being set.
                Me.tablesp_FENNODEXCashFlowRPFPCBCC = CType(Me.Table,sp_FENNODEXCashFlowRPFPCBCCDataTable)
            End Sub
            
            ''' <summary>
            ''' Column1 is the only typed column of this row class, so this property, IsColumn1Null
            ''' and SetColumn1Null make up all of its typed access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Column1() As String
                Get
                    ' As in the other getters, only InvalidCastException is caught; an exception
                    ' from reading a deleted row passes through unchanged.
                    Try 
                        ' With Option Strict Off, a non-String value stored here, such as a
                        ' number, is converted to its text instead of raising an exception.
                        Return CType(Me(Me.tablesp_FENNODEXCashFlowRPFPCBCC.Column1Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' Same wrapping as the other row type: a DBNull in Column1 surfaces as
                        ' StrongTypingException with the cast failure as inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Column1' in table 'sp_FENNODEXCashFlowRPFPCBCC' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assignment goes through the indexer, so table events fire and the row's
                    ' RowState changes just as it would for any other column.
                    Me(Me.tablesp_FENNODEXCashFlowRPFPCBCC.Column1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsColumn1Null() As Boolean
                ' True only while Column1 holds DBNull in its current version.
                Return Me.IsNull(Me.tablesp_FENNODEXCashFlowRPFPCBCC.Column1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetColumn1Null()
                ' Stores DBNull. If Column1 disallows nulls this raises NoNullAllowedException.
                Me(Me.tablesp_FENNODEXCashFlowRPFPCBCC.Column1Column) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class TmpCYDATRAWithdrawalProcessRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Set in the constructor. Every accessor of this row reaches qTempTrnID, qBatchID and
            ''' NotificationDate through it.
            ''' </summary>
            Private tableTmpCYDATRAWithdrawalProcess As TmpCYDATRAWithdrawalProcessDataTable
            
            ''' <summary>
            ''' Rows of this type are created through their table's row-creation path, which
            ''' supplies the DataRowBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row through the builder before Me.Table is
                ' cast below.
                MyBase.New(rb)
                ' Same order as in the other row type: attach through the builder, then narrow
                ' Me.Table to the typed table. The cast fails for any other table type.
                Me.tableTmpCYDATRAWithdrawalProcess = CType(Me.Table,TmpCYDATRAWithdrawalProcessDataTable)
            End Sub
            
            ''' <summary>
            ''' To test for DBNull before reading, call DataRow.IsNull with qTempTrnIDColumn, the
            ''' same check the Is...Null methods of the other row types perform.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    ' This getter has no try/catch, unlike the other row types. A DBNull in this
                    ' column fails the CType with a plain InvalidCastException, not a
                    ' StrongTypingException.
                    Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.qTempTrnIDColumn),String)
                End Get
                Set
                    ' Writes the text as given; no check here stops an empty string from being
                    ' stored.
                    Me(Me.tableTmpCYDATRAWithdrawalProcess.qTempTrnIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Callers that may meet a DBNull qBatchID should check DataRow.IsNull on
            ''' qBatchIDColumn, because this getter neither wraps nor handles the failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBatchID() As String
                Get
                    ' The cast is unguarded, so a DBNull stored here reaches the caller as
                    ' InvalidCastException.
                    Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.qBatchIDColumn),String)
                End Get
                Set
                    ' Assignment raises ColumnChanging and ColumnChanged on the owning table, like
                    ' the other setters.
                    Me(Me.tableTmpCYDATRAWithdrawalProcess.qBatchIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NotificationDate is read straight through CType, so the time of day stored with the
            ''' value comes back with it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NotificationDate() As Date
                Get
                    ' Date is a value type and has no Nothing, so a DBNull here cannot be returned
                    ' and raises InvalidCastException from the cast.
                    Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.NotificationDateColumn),Date)
                End Get
                Set
                    ' The whole Date value is written, time of day included; nothing here
                    ' truncates it to a date.
                    Me(Me.tableTmpCYDATRAWithdrawalProcess.NotificationDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
