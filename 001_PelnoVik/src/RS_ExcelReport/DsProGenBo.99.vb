' Gives typed, strongly named access to the columns of one result-row type inside the DsProGenBo
' data set, so report code can read and write cells as Date, String, Decimal or Double instead of
' Object. Every property follows one path: it takes the matching DataColumn from the table
' reference the row carries, reads or writes the cell through the DataRow indexer, and converts
' with CType. A failed read conversion is turned into a StrongTypingException that names the
' column and table, with the InvalidCastException kept as the inner exception. The row holds no
' state of its own beyond what DataRow keeps, so reads and writes can come in any order. Each cell
' is expected to be non-null before its getter is called.
Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute lets the debugger step over this accessor when only
            ''' user code is shown. HistoryDate returns the cell as a Date, and the getter has no
            ''' fallback value for an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' Only the read and conversion sit inside the Try, so only an
                    ' InvalidCastException from the cast is translated. Other errors from the
                    ' indexer reach the caller unchanged, for example a column that does not
                    ' belong to the row's table.
                    Try 
                        ' Indexing by the DataColumn object skips a lookup by name. With no
                        ' version argument, the indexer returns the row's default version, which
                        ' is the proposed value during an edit and the current value otherwise.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn),Date)
                    Catch e As InvalidCastException
                        ' A cell holding DBNull.Value cannot be converted to Date, so CType throws
                        ' InvalidCastException and it is rethrown here with a readable message.
                        ' The literal pieces join into one text, for example "... is DB" & "Null."
                        ' reads "... is DBNull.".
                        Throw New StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Date is a value type, so this setter always stores a real date and never
                    ' DBNull. In VB, assigning Nothing gives DateTime.MinValue. DataRow checks the
                    ' value against the column's type and constraints, may throw, and marks an
                    ' Unchanged row as Modified.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is read as a String. A DBNull cell raises an exception here instead of
            ''' giving Nothing, so callers cannot use Nothing to test for an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        ' CType to String on a DBNull object throws InvalidCastException in VB,
                        ' which is what lets the catch below report the null. Any non-null value
                        ' in the cell comes back as its string form.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn),String)
                    Catch e As InvalidCastException
                        ' The message text names qMasterID and the table, and the original cast
                        ' exception is kept as InnerException for diagnosis.
                        Throw New StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' The String parameter is passed straight to the indexer. Any check on length,
                    ' uniqueness or nullability comes from the column definition, not from this
                    ' code.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qProductType is read and written as a String, with the same DBNull-to-exception
            ''' translation as the other String columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Try 
                        ' Reads the current or proposed cell and casts it. A DBNull cell goes to
                        ' the catch below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qProductType' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing marks an Unchanged attached row as Modified, which matters if the
                    ' data set's changes are later read or accepted.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseDate is the second Date column. It shares HistoryDate's rule that an empty
            ''' cell makes the getter throw instead of returning a default date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        ' A boxed Date unboxes directly. DBNull or any other type that cannot
                        ' convert to Date ends in the catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like every Date setter here, it cannot write DBNull, because the parameter
                    ' is a value type.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueDate is read as a Date. Reading it on a row whose cell is empty throws
            ''' StrongTypingException, so the cell must be filled first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        ' The conversion goes through CType on Object, so a value stored as
                        ' another type that VB can convert may still succeed.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Date through the indexer. Column change events on the table fire
                    ' as part of this assignment.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate is the last of the Date columns in this row and follows the same
            ''' read-throws-on-DBNull rule.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' Returns the converted Date, or fails over to the catch when the cell is
                        ' DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MaturityDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing from VB stores DateTime.MinValue, not an empty cell.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode is a String column with the same getter guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        ' Returns the cell as a String. An empty cell never reaches the caller as
                        ' Nothing.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the String through the row indexer, which also enforces the column's
                    ' constraints.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode is another String column. Its getter throws on DBNull like qFundCode's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        ' CType to String raises InvalidCastException for DBNull, and the catch
                        ' below relies on that.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the new code directly. Nothing in this setter trims or checks the
                    ' text.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is read as a String, so a numeric value stored in the cell comes back in
            ''' its string form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        ' The same cast-and-catch pattern applies. A DBNull cell raises
                        ' StrongTypingException naming ParcelID.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ParcelIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Passes the String to the indexer unchanged.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is the first Decimal column. Decimal keeps base-10 digits exactly,
            ''' unlike the Double columns further down.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' A boxed Decimal converts directly. A DBNull cell cannot become a Decimal
                        ' and is reported through the catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Decimal is a value type, so this setter always writes a number. Assigning
                    ' Nothing from VB writes 0, never DBNull.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC is read and written as a Decimal, with the same empty-cell exception as the
            ''' other Decimal columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        ' Returns the Decimal cell. DBNull leads to the StrongTypingException
                        ' below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Writing 0 and leaving the cell empty differ: after this setter the getter
                    ' returns 0 instead of throwing.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostFC is a Decimal column separate from CostSC. Each has its own DataColumn, and
            ''' writing one leaves the other unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        ' Reads the cell through its own column object and converts it to Decimal.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal value for this row only. No other column is recalculated
                    ' here.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevCostFC is a Decimal column read with the same conversion guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Try 
                        ' A DBNull cell fails the Decimal cast and becomes a StrongTypingException
                        ' naming DevCostFC.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DevCostFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the indexer, which marks an attached Unchanged row as
                    ' Modified.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is read as a String. An empty Status cell throws on read rather than
            ''' returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        ' Converts the cell to String. Callers comparing Status must first be sure
                        ' the cell is not DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Stores the String as given, with no case or whitespace handling.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue is a Decimal column. Its getter throws when the cell is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        ' Converts the cell to Decimal exactly, with no rounding applied here.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Decimal. Nothing assigned from VB becomes 0.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue1Int is typed Decimal here despite its name, so the value keeps any
            ''' fractional digits the cell holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        ' Reads and converts to Decimal. An empty cell goes to the catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal through the row indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC is a Decimal column with the usual read guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        ' The DBNull case ends in the StrongTypingException below, not a zero.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing the value here does not update MarketValueFC or any other column.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueFC is a separate Decimal column from MarketValueSC, each stored in its
            ''' own cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        ' Converts the cell to Decimal. DBNull is reported as an error.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal for this row.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC is a Decimal column. Its message literal is split inside the table
            ''' name, and the joined text still reads as one name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Try 
                        ' Same cast path as the other Decimal getters.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RefMarketValueFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the value through the indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LastMarketValue is read as a Decimal and throws if the cell is empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        ' Converts the cell to Decimal, or fails over to the catch on DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal. VB's Nothing becomes 0, not an empty cell.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRate is the first Double column. Binary floating point means a value such as
            ''' 0.1 is held only approximately, unlike the Decimal columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Try 
                        ' A boxed Double converts directly. DBNull cannot convert and is caught
                        ' below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExchgRate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Double is a value type, so this setter cannot clear the cell. NaN or
                    ' infinity pass through to the indexer unchanged.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock is a Decimal column, while the neighbouring DRGainsStock and
            ''' CRGainsStock are Strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Try 
                        ' Converts the cell to Decimal. An empty cell raises StrongTypingException
                        ' naming this column.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Decimal. No other column in this row is updated with it.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsStock is typed String, so it holds text, not a number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Try 
                        ' Returns the text, or throws when the cell is DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the String unchanged.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsStock is the String column paired in naming with DRGainsStock. Each has its
            ''' own cell and its own read guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Try 
                        ' Same String cast. DBNull goes to the catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the text for this row.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg is a Decimal column. Its message literal is split inside the
            ''' table name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Try 
                        ' Reads and converts to Decimal, or throws on an empty cell.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Decimal through the indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsExchg is a String column, read with the same DBNull guard as DRGainsStock.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Try 
                        ' Converts to String. An empty cell gives an exception, never Nothing.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the String as given.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsExchg is a String column whose getter throws when the cell is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Try 
                        ' Returns the text of the cell.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the String through the indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is a Decimal column with the usual read guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Try 
                        ' Converts the cell to Decimal. DBNull ends in the catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValGains' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Writing Nothing from VB stores 0.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckValReturn is typed Double, so it follows binary floating-point rules rather
            ''' than Decimal ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    Try 
                        ' A DBNull cell cannot become a Double and is reported with this column's
                        ' name.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckValReturn' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Double. The setter cannot put DBNull into the cell.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Ratio is a Double column. Its getter throws on an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Try 
                        ' Converts the cell to Double.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Ratio' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Writes the Double through the indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is a Double column with the same guard as Ratio.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        ' Returns the Double, or throws when the cell is DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceCurr' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the value. An attached Unchanged row becomes Modified.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM is the last accessor in this row type. It is a Double column whose
            ''' getter throws when the cell is empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        ' Same Double cast as the other Double columns. An empty cell goes to the
                        ' catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Double through the row indexer, which applies the column's type
                    ' and constraint checks.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
