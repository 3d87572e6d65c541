' Gives typed read and write access to the cells of one result row. Each property reaches its cell
' through a column object held in the tablespGetMissOutMaturedCshHoldingToGenerateMaturity field,
' using the DataRow default indexer. Reads convert the stored Object with CType to String, Date,
' Decimal or Double. When the cell holds DBNull, that conversion fails and the
' InvalidCastException is rethrown as a StrongTypingException that names the column and table.
' Writes go straight through the same indexer, so DataRow's own type checks, row-state changes and
' column-change events apply. No property reads or sets another, so they can be used in any order.
Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' An empty string in this cell is returned as it is. A DBNull cell cannot be read
            ''' through this property and raises StrongTypingException instead, so callers reading
            ''' rows where the column may be null need to catch that exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' Only InvalidCastException is caught. Other errors raised by the indexer pass
                    ' through unchanged, such as the one DataRow throws when code reads a row that
                    ' has been deleted.
                    Try 
                        ' Me(column) reads the Default version of the cell. CType on an Object
                        ' uses VB's runtime conversion, so a stored number such as 12 would come
                        ' back as "12". DBNull has no conversion and throws.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message literal is split with & and a line continuation only to wrap
                        ' the source line. The two halves join into the full table name, and e is
                        ' kept as InnerException so the original cast failure stays visible.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DataRow converts the value to the column's type or rejects it. It then
                    ' raises the table's ColumnChanging and ColumnChanged events, and outside an
                    ' edit block it marks an Unchanged row as Modified.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so this property can never return Nothing. A null cell shows
            ''' up only as the StrongTypingException from the getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        ' CType to Date returns a stored DateTime unchanged and, through VB's
                        ' runtime conversion, also accepts a string in date format. DBNull.Value
                        ' is not convertible and causes the InvalidCastException caught below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Date argument always carries a date, so this setter cannot put DBNull back
                    ' into the cell. Assigning Nothing from VB stores Date.MinValue, 1 January
                    ' 0001, rather than a null.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This property is independent of PurchaseDate. No order between the two dates is
            ''' checked here, so any pair of values the columns accept can be stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler that
                        ' catches DataException also sees this failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'spGetMissOutMaturedCshHold"& _ 
                                "ingToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside a BeginEdit/EndEdit block the value goes to the row's Proposed
                    ' version. The getter reads the Default version, which is the Proposed one
                    ' during an edit, so it returns the new value before EndEdit.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A time-of-day part in the stored value is returned unchanged, because nothing here
            ''' truncates the value to a date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'spGetMissOutMaturedCshHoldingTo"& _ 
                                "GenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After an assignment inside an edit block, CancelEdit discards the new value.
                    ' After an accepted edit, RejectChanges restores the Original version, because
                    ' the setter changes only the row's current values.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The returned text is not trimmed or case-normalised. A value stored as "ABC " comes
            ''' back with its trailing space and compares unequal to "ABC".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        ' A cell holding an empty string returns "" without error. Only a DBNull
                        ' cell reaches the Catch below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No length or content check is made here. If the column has a MaxLength,
                    ' DataRow enforces it on assignment and throws ArgumentException for text that
                    ' is too long.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This cell is read on its own, like qFundCode. A caller combining the two into one
            ''' key must allow for either read to fail separately with StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The column and table names are written into the message as literals.
                        ' Renaming the column changes the lookup above through the column object
                        ' but leaves this text as written.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because the type is String, an identifier stored as text, such as "00123", keeps its
            ''' leading zeros when read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If this column belongs to a unique constraint or primary key and the DataSet
                    ' enforces constraints, DataRow rejects a duplicate value at this assignment
                    ' with a ConstraintException.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 amounts exact, so a face value of 100.01 is returned as
            ''' exactly 100.01, unlike the Double-typed properties further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' CType to Decimal widens a stored integer or converts a stored Double, so
                        ' a cell holding the Double 0.1 yields 0.1D. A DBNull or a non-numeric
                        ' string makes it fail.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal argument can never be Nothing, so a zero amount is written as 0
                    ' and stays distinct from a null cell.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The amount passes through unchanged in both directions. Any rounding to a number of
            ''' decimal places has to happen before assignment or after reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostFC sits in its own cell beside CostSC. This class neither enforces nor computes
            ''' any link between the two, for example through ExchgRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading this cell does not depend on CostFC having been read or set first, because
            ''' every getter goes straight to its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DevCostFC' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No list of allowed values is checked here. Any string the column accepts can be
            ''' written, and callers do any matching against expected codes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        ' The text comes back exactly as stored. A status that differs from
                        ' another only in letter case is returned as a different string.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue' in table 'spGetMissOutMaturedCshHoldingToG"& _ 
                                "enerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The type is Decimal, so a stored 12.75 comes back with its fraction. No rounding to
            ''' a whole number happens here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A zero here is a real stored 0, distinct from a null cell. A null cell throws
            ''' instead of returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No conversion between MarketValueSC and MarketValueFC happens here. Each is read
            ''' from and written to its own column exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This amount is kept apart from MarketValueFC and LastMarketValue. Writing one of
            ''' them leaves the others' cells untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RefMarketValueFC' in table 'spGetMissOutMaturedCshHold"& _ 
                                "ingToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the Decimal amounts, a rate such as 1.1 is held in binary floating point.
            ''' Multiplying it by a Decimal cost in VB yields a Double unless it is converted first
            ''' with CDec.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Try 
                        ' CType to Double also converts a boxed Decimal or integer, so the stored
                        ' type need not be Double. DBNull still fails.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRate' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' NaN or an infinity can be passed to this setter. Nothing here filters them,
                    ' so they reach the column as given.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A negative gain is stored and returned unchanged, because no sign check or absolute
            ''' value is applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'spGetMissOutMaturedCshH"& _ 
                                "oldingToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This property sits beside a Decimal gain amount but is typed String. The cell's
            ''' content is returned as text and is never summed or turned into a number here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsStock' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This cell is separate from DRGainsStock. This class fills neither one from the other
            ''' or from UnrealisedGainsStock.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsStock' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This amount stands beside the two string properties below, as UnrealisedGainsStock
            ''' stands beside DRGainsStock and CRGainsStock. Each of the six cells is still read and
            ''' written on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'spGetMissOutMaturedCshH"& _ 
                                "oldingToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsExchg' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsExchg' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This Decimal amount is read and written as stored. No total is kept across ValGains
            ''' and the unrealised gain properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValGains' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A stored Decimal such as 0.125 is converted on read to the Double 0.125. Comparisons
            ''' on the result should allow for floating-point rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckValReturn' in table 'spGetMissOutMaturedCshHoldin"& _ 
                                "gToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The class does no arithmetic with this value. A stored zero is returned as 0.0, and
            ''' any division by it happens in calling code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                                "teMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes are symmetric. A value set here is what the getter returns until
            ''' the row is changed again or its changes are rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are separate Double cells. Nothing here recomputes either
            ''' one from prices, dates or the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'spGetMissOutMaturedCshHolding"& _ 
                                "ToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValueYTM' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This Decimal amount is read on its own, independent of PurchaseDate and
            ''' MaturityDate, so no day count or accrual is computed here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'spGetMissOutMaturedCshHoldin"& _ 
                                "gToGenerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
