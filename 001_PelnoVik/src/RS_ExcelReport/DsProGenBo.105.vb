' Defines a strongly typed row class for the
' pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund table inside the DsProGenBo data
' set, putting typed properties over the untyped DataRow indexer. The owning table builds rows
' through a DataRowBuilder, and the constructor caches that table cast to its typed class, so
' every accessor reaches its column object directly instead of looking it up by name. Each getter
' casts the stored object to the property's type and turns the InvalidCastException from a DBNull
' value into a StrongTypingException. Callers that may meet empty columns must therefore test with
' an IsXNull function before reading. Setters write back through the same indexer, and the
' SetXNull subs store DBNull to clear a column.
Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The debugger attribute makes the debugger step over these members. The constructor
            ''' is Friend, so code outside the assembly gets rows from the typed table (for example
            ''' through DataTable.NewRow) instead of creating them directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table through the builder, and
                ' Me.Table is only usable after it runs, so this call has to come before the cast
                ' below.
                MyBase.New(rb)
                ' Caches the owning table as its typed class so every property can use its column
                ' fields such as qMasterFlagColumn. If a row were built for a table of any other
                ' class, this cast would throw InvalidCastException here, before any property is
                ' read.
                Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
            End Sub
            
            ''' <summary>
            ''' Integer view of qMasterFlag. The column can hold DBNull, so readers that may meet an
            ''' empty value should call IsqMasterFlagNull first instead of relying on the exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' The Try covers only the cast. Errors from the indexer itself, such as a
                    ' column that is not in the table, pass through unchanged.
                    Try 
                        ' Reads the boxed value by column object and casts it. For a stored
                        ' Integer 1 this returns 1. For DBNull.Value the cast raises
                        ' InvalidCastException, which the Catch below rewraps.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' Rethrows as StrongTypingException and keeps the original exception as
                        ' the inner one. A caller catching InvalidCastException will not see this
                        ' failure, so catch StrongTypingException, or test IsqMasterFlagNull
                        ' beforehand.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Boxes the Integer and stores it through the DataRow indexer, which applies
                    ' the column's type and constraint checks and raises the table's column-change
                    ' events. A Boolean setter type cannot express DBNull, so use
                    ' SetqMasterFlagNull to clear the value.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date here is System.DateTime, a value type with no null state. An empty HistoryDate
            ''' therefore cannot be returned and instead ends in StrongTypingException;
            ''' IsHistoryDateNull is the safe test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Try 
                        ' A stored date such as midnight of a given day comes back with its time
                        ' part intact. The cast does not adjust time zone or DateTimeKind.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the full DateTime including its time part. Readers that compare on
                    ' date alone must strip the time themselves, because nothing here truncates
                    ' it.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of ParcelID. An empty string "" is a real non-null value and reads back
            ''' normally; only DBNull in the column leads to the StrongTypingException path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        ' The cast goes through Visual Basic's runtime conversion. A String column
                        ' returns its text unchanged, while DBNull raises InvalidCastException,
                        ' which the Catch turns into the typed-data exception.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the text through the indexer. A value longer than the column's
                    ' MaxLength, when one is set, is rejected by the DataColumn at assignment
                    ' time, not later.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qMasterID. It follows the same read and write pattern as ParcelID:
            ''' DBNull leads to StrongTypingException and an empty string reads back as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of PurchaseDate. It behaves like HistoryDate: there is no null state on
            ''' read, so an empty column surfaces as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstSelectCurrentB"& _ 
                                "ondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of MarketValueDate. A caller comparing it with PurchaseDate or
            ''' MaturityDate gets plain DateTime comparison, including the time of day.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of MaturityDate. Subtracting PurchaseDate from it yields a TimeSpan; for
            ''' example, 1 March minus 1 January of a non-leap year gives 59 days.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qFundCode. The comparison rules, such as case, that apply when a
            ''' caller filters rows by this value come from the table or the caller, not from this
            ''' property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of FundName. Reading it on a row whose column holds DBNull throws
            ''' StrongTypingException, just as the other string properties do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qStockCode. It uses the same Try and cast pattern as the other string
            ''' properties, so there is no automatic trimming or case change on read or write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of UnitFaceValue. Decimal keeps its scale, so a stored 100.00 reads
            ''' back as 100.00, not 100, which matters when the value is formatted for output.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' The Visual Basic conversion returns the boxed Decimal as is. DBNull
                        ' cannot become a Decimal, so it raises InvalidCastException and is
                        ' rewrapped below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of CostSC. Arithmetic with the other Decimal properties stays exact in
            ''' base ten; for example, 0.1 plus 0.2 is exactly 0.3, unlike with Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        ' Returns the stored Decimal, or falls into the Catch when the column
                        ' holds DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of CostFC. It is typed the same as CostSC, so the two combine without
            ''' any implicit conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of Status. The property stores whatever text it is given, with no list
            ''' of allowed values checked here; any such rule must come from the caller or the
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of BookValue. An empty column raises StrongTypingException on read, so
            ''' summing this property over many rows fails on the first empty one unless each row is
            ''' tested first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of BookValue1Int. Despite the name, the type is Decimal, so fractional
            ''' values are kept and nothing is rounded to a whole number on read or write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of MarketValueSC. The value is stored and returned as is; no conversion
            ''' between the SC and FC properties happens in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of MarketValueFC. It pairs with MarketValueSC in type, so differences
            ''' between the two stay exact Decimal arithmetic.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of LastMarketValue. It uses the same cast and DBNull handling as the
            ''' other Decimal properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                                "ntBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the cost and value properties, AccruedInterest is a Double. In Visual Basic,
            ''' CostSC plus AccruedInterest widens to Double, so the sum can gain binary rounding
            ''' error; for example, 0.1 plus 0.2 as Double prints as 0.30000000000000004.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Double
                Get
                    Try 
                        ' A stored Double comes back bit for bit. DBNull fails the cast and is
                        ' rewrapped as StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelectCurr"& _ 
                                "entBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Double as given. NaN and infinity are valid Double values and are
                    ' not rejected here.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of LCD. It has the same behaviour as the other Date properties: there is
            ''' no null value on read, so test for DBNull before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date view of NCD. Subtracting LCD from it gives a TimeSpan; for example, 15 January
            ''' to 15 July of the same non-leap year is 181 days.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UTFlag is a Short, so values run from -32768 to 32767. A caller holding an Integer
            ''' must narrow it, and CShort(40000) raises OverflowException before the setter is
            ''' reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        ' Returns the stored Int16. A DBNull value fails the cast and leads to
                        ' StrongTypingException, just as the other properties do.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double view of PurchaseYTM. It uses Double like AccruedInterest, so mixing it with
            ''' the Decimal properties widens the result to Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double view of PriceCurr. Equality tests against literals can fail because of binary
            ''' representation, so comparisons against values read here need a tolerance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PriceCurrColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TTLUnit is a Double, while TotalFreezeUnit is a Decimal. An expression such as
            ''' TTLUnit minus TotalFreezeUnit converts the Decimal to Double and returns a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TTLUnit() As Double
                Get
                    Try 
                        ' Returns the stored Double; a DBNull value is rewrapped as
                        ' StrongTypingException by the Catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TTLUnitColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TTLUnit' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TTLUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of NewMarketValueSC. It is held in its own column, so it is not
            ''' calculated from MarketValueSC or any other property on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewMarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NewMarketValueSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NewMarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCur"& _ 
                                "rentBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NewMarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of TotalFreezeUnit. Because it is Decimal, it keeps exact fractional
            ''' units that the Double TTLUnit might only approximate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalFreezeUnit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TotalFreezeUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalFreezeUnit' in table 'pvLorvoVexPositionMstHstSelectCurr"& _ 
                                "entBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TotalFreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String view of qInvType. It is the last typed accessor here and follows the same
            ''' Try, cast and rewrap pattern as the properties above it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qInvTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qInvType' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Lets callers test qMasterFlag for DBNull without triggering the exception in its
            ''' getter. The usual pattern is to check this first and read qMasterFlag only when it
            ''' returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterFlagNull() As Boolean
                ' DataRow.IsNull compares the current value with DBNull. A value of 0 is not null,
                ' so a row holding 0 returns False here and the getter returns 0.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clears qMasterFlag, because its Integer setter cannot store an empty value. After
            ''' this call, IsqMasterFlagNull returns True and reading qMasterFlag throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterFlagNull()
                ' Convert.DBNull is the same object as DBNull.Value. If the column disallows nulls
                ' (AllowDBNull is False), the DataColumn raises NoNullAllowedException on this
                ' assignment.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards reads of HistoryDate. Because Date has no null state, this check is the only
            ''' way to find out whether an empty value is present without catching
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsHistoryDateNull() As Boolean
                ' Returns True only when the column holds DBNull. A default or minimum DateTime
                ' stored in the column counts as a value and returns False.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
