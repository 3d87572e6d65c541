' Exposes each column of a pvLorvoVexPositionMstHstGetDerHoldingSelect row inside the DsProGenBo
' data set as a typed property, so callers work with Short, Integer, String, Date, Boolean,
' Decimal and Double values instead of Object. Every getter indexes the row with the column object
' taken from the row's table reference and converts the boxed cell with CType. A DBNull cell makes
' that cast throw InvalidCastException, which the getter rethrows as StrongTypingException naming
' the column and the table. Every setter hands the value straight to the DataRow indexer, so type
' conversion, change events and row-state tracking all come from DataRow and DataColumn. A field
' that can hold DBNull therefore has to be tested before its getter is called.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' qKLSESector indexes the row with a DataColumn object rather than a column name, so
            ''' no name lookup happens on each read. When the cell holds a Short 7, the getter
            ''' returns 7. When it holds DBNull, the CType to Short fails and the handler below
            ''' turns that failure into StrongTypingException. DebuggerNonUserCode makes the
            ''' debugger step over this member.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    ' The Try covers only the indexer read and the cast, so any
                    ' InvalidCastException the handler sees comes from this one column's value.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' The two literal pieces join into one message naming the whole table. For
                        ' example, "…GetDerHoldingSe" & "lect' is DBNull." reads
                        ' "pvLorvoVexPositionMstHstGetDerHoldingSelect' is DBNull." The caught
                        ' InvalidCastException is kept as InnerException, so the original cast
                        ' failure is still available when debugging.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetDerHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter makes no checks of its own. The value is boxed and passed to the
                    ' DataRow indexer, which converts it to the column's type and raises the
                    ' table's ColumnChanging and ColumnChanged events around the store.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qKLSESectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qIntSector1 uses the same read path as qKLSESector. A cell holding Short 12 returns
            ''' 12. A cell holding DBNull ends in StrongTypingException rather than in a default of
            ''' 0, so an empty cell is never read as zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector1() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qIntSector1Column),Short)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is translated here. Anything else the read
                        ' throws reaches the caller unchanged, for example
                        ' DeletedRowInaccessibleException when the row has been deleted and its
                        ' current version is read.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector1' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write changes only the row's in-memory value. For a row already in its
                    ' table, an Unchanged row becomes Modified. Inside BeginEdit, the value is
                    ' kept as the proposed version until EndEdit.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qIntSector1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For this String column, a DBNull cell does not come back as Nothing or as an empty
            ''' string: the CType to String throws, so the getter raises StrongTypingException.
            ''' Callers that may meet an empty cell should first test it with the row's IsNull on
            ''' qAssetAccTypeColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvLorvoVexPositionMstHstGetDerHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The string is stored exactly as passed, with no trimming, case change or
                    ' length check in this property. Any MaxLength set on the column is enforced
                    ' by DataColumn during the store, not here.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCurrency returns the stored text exactly as it is, with no formatting, and
            ''' fails only when the cell cannot be cast to String, as with DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' This message splits its literal at a different place from the others,
                        ' but the joined text still names the full table. A log search for the
                        ' whole table name therefore matches the message from every property in
                        ' this row class.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetDerHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCountryID is a plain String pass-through. The getter returns the cell's text, the
            ''' setter writes the given text, and a DBNull read is reported as
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCountryIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCountryIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Inactive is held as a Short, so any value from -32768 to 32767 can be written. This
            ''' property neither limits it to 0 and 1 nor gives the values any meaning.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InactiveColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing Inactive changes only this column. Any rule tying this value to
                    ' other columns of the row has to be kept by the caller.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InactiveColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCycle is read as Integer through CType on the boxed cell. A stored Integer 30
            ''' returns 30, while a DBNull cell throws instead of yielding 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LowCostMV is typed Integer and has no range or sign check here, so a negative or
            ''' zero value is stored and returned as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LowCostMVColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LowCostMVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ListedFlag is a Short, not a Boolean, so callers compare it as a number. The
            ''' property passes through whatever number the cell holds, including values other than
            ''' 0 and 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ListedFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ListedFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IslamicFlag is read and written the same way as ListedFlag. Unlike RebatableFlag
            ''' below, it is typed Short rather than Boolean.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IslamicFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IslamicFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate1 returns a Date. A DBNull cell throws rather than yielding the Date
            ''' default of midnight on 1 January of year 1, so a missing date is not mistaken for a
            ''' real one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate1() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDate1Column),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate1' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This setter only takes a Date, so it can never store DBNull. To clear the
                    ' field, DBNull.Value has to be written to KeyInDate1Column through the row
                    ' indexer directly.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDate1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy1 stores free text with no check that it matches any other column or list. A
            ''' DBNull cell raises StrongTypingException rather than returning an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInBy1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy1' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInBy1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RebatableFlag is the only Boolean property in this row. A DBNull cell is not read as
            ''' False but raises StrongTypingException, so an absent value and False stay distinct.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebatableFlag() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebatableFlagColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebatableFlag' in table 'pvLorvoVexPositionMstHstGetDerHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebatableFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RebateFeeRate comes back as a Decimal with the scale it was stored with. For
            ''' example, a stored 0.0150 returns 0.0150. Neither the getter nor the setter rounds
            ''' the value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateFeeRate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebateFeeRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'pvLorvoVexPositionMstHstGetDerHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebateFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IDSource is an Integer read and written without checks, so zero and negative values
            ''' pass through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IDSource() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IDSourceColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IDSource' in table 'pvLorvoVexPositionMstHstGetDerHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IDSourceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qDerLink1 holds text only. This property does not look up or check any other row
            ''' that carries the same value; it returns this row's cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLink1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink1' in table 'pvLorvoVexPositionMstHstGetDerHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLink1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode2 is a String pass-through with the same DBNull rule as the other text
            ''' columns: the cell must be tested with IsNull before it is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode2' in table 'pvLorvoVexPositionMstHstGetDerHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qDerType is stored as given, with no check against a fixed set of codes in this
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetDerHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCPCode follows the same read and write path as the other String properties, with no
            ''' normalising of case or whitespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exchange returns the cell's text unchanged. An empty string is a valid stored value
            ''' and reads back normally, unlike DBNull, which throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Exchange() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchangeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Exchange' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate1 returns whatever Date is stored, time part included. The getter
            ''' neither drops the time nor compares this date with KeyInDate1 or any other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate1() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDate1Column),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate1' in table 'pvLorvoVexPositionMstHstGetDerHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDate1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple1 is a Double, so a value such as 0.1 is held in binary floating point
            ''' and may not round-trip as an exact decimal, unlike the Decimal properties in this
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple1() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultiple1Column),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fPriceMultiple1' in table 'pvLorvoVexPositionMstHstGetDerHol"& _ 
                                "dingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultiple1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iContractMultiple is an Integer while fPriceMultiple1 is a Double. Multiplying them
            ''' in VB yields a Double, for example 10 * 2.5 gives 25.0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iContractMultiple() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iContractMultipleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iContractMultiple' in table 'pvLorvoVexPositionMstHstGetDerH"& _ 
                                "oldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iContractMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' mnSpotMthDep, mnBackMthDep, mnSpreadDep and mnClearingFee are all Decimal and share
            ''' this read path. Each throws on its own DBNull cell, so code that reads all four in
            ''' turn stops at the first empty one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnSpotMthDep() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpotMthDepColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'mnSpotMthDep' in table 'pvLorvoVexPositionMstHstGetDerHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpotMthDepColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' mnBackMthDep keeps the exact Decimal that was stored. No rounding or scaling is
            ''' applied on read or write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnBackMthDep() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnBackMthDepColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'mnBackMthDep' in table 'pvLorvoVexPositionMstHstGetDerHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnBackMthDepColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' mnSpreadDep is stored independently. Nothing here derives it from mnSpotMthDep or
            ''' mnBackMthDep, or checks it against them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnSpreadDep() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpreadDepColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'mnSpreadDep' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpreadDepColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' mnClearingFee accepts any Decimal, including zero and negative amounts, because the
            ''' setter writes the value without validation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnClearingFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnClearingFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'mnClearingFee' in table 'pvLorvoVexPositionMstHstGetDerHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnClearingFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iMaxContractLimit is only stored here. The setter accepts any Integer, and nothing
            ''' in this class compares the limit with iContractMultiple or any other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMaxContractLimit() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMaxContractLimitColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iMaxContractLimit' in table 'pvLorvoVexPositionMstHstGetDerH"& _ 
                                "oldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMaxContractLimitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaOptType_PutCall takes any String. The property does not restrict it to a set of
            ''' codes, so an unexpected text is stored as given unless the column's own limits
            ''' reject it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaOptType_PutCall() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_PutCallColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'vaOptType_PutCall' in table 'pvLorvoVexPositionMstHstGetDe"& _ 
                                "rHoldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_PutCallColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaOptType_AE is read and written like vaOptType_PutCall. The two columns are
            ''' independent, and no pairing between them is checked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaOptType_AE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_AEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'vaOptType_AE' in table 'pvLorvoVexPositionMstHstGetDerHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_AEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fStrikePrice is a Double. The setter accepts zero or a negative value, and the
            ''' getter returns it without change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fStrikePrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fStrikePriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fStrikePrice' in table 'pvLorvoVexPositionMstHstGetDerHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fStrikePriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaLinkedAsset returns the stored text. A DBNull cell raises StrongTypingException,
            ''' so callers that allow an absent value test IsNull on vaLinkedAssetColumn first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaLinkedAsset() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaLinkedAssetColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'vaLinkedAsset' in table 'pvLorvoVexPositionMstHstGetDerHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the DataRow indexer, so a handler on the table's
                    ' ColumnChanging event sees the new vaLinkedAsset value before it is stored,
                    ' and an exception thrown there stops the write.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaLinkedAssetColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
