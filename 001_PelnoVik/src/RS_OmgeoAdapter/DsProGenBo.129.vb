Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_EodPriceCheckIRSRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these members when Just My Code is
            ''' on, so stepping into an accessor does not stop here unless a breakpoint is set
            ''' inside it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                ' IsNull is true only when the cell holds DBNull. Check it before any typed read
                ' of PassFlag, because converting a DBNull cell to a value type throws.
                Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.PassFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clears the PassFlag cell through the row indexer, so the table's ColumnChanging and
            ''' ColumnChanged events fire exactly as for an ordinary write, and a row that was
            ''' Unchanged becomes Modified until AcceptChanges runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' Convert.DBNull is DBNull.Value, so after this call IsPassFlagNull returns True.
                ' Use this to clear the cell rather than writing a default such as zero.
                Me(Me.tablesp_EodPriceCheckIRS.PassFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the same column object that SetMessageNull writes, so a True result here
            ''' reflects exactly the cell that SetMessageNull cleared or that a later write filled
            ''' again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMessageNull() As Boolean
                ' IsNull reads the row's default version, so while a BeginEdit is open it reports
                ' on the proposed value, not the last accepted one.
                Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.MessageColumn)
            End Function
            
            ''' <summary>
            ''' Marks Message as missing. An empty string would count as a value, and IsMessageNull
            ''' would then return False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMessageNull()
                ' Inside an open BeginEdit this change stays proposed. CancelEdit brings back the
                ' previous value, and EndEdit makes the DBNull current.
                Me(Me.tablesp_EodPriceCheckIRS.MessageColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodZeroPriceCheckPDTRow
            Inherits DataRow
            
            ''' <summary>
            ''' This is the typed table cached once by the constructor. Accessors use its column
            ''' objects directly instead of looking columns up by name on each call.
            ''' </summary>
            Private tablesp_EodZeroPriceCheckPDT As sp_EodZeroPriceCheckPDTDataTable
            
            ''' <summary>
            ''' DataRowBuilder has no public constructor, so rb always comes from the DataTable's
            ''' own row creation, such as NewRow. A row built this way starts Detached until it is
            ''' added to the table's Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' MyBase.New has to run first, because the base constructor reads the builder and
                ' sets Me.Table. The cast on the next line depends on that value.
                MyBase.New(rb)
                ' Me.Table is the table the builder attached the row to. The cast throws
                ' InvalidCastException for any other table type, so only a
                ' sp_EodZeroPriceCheckPDTDataTable can own these rows. The constructor is Friend,
                ' so code outside this assembly cannot create them directly.
                Me.tablesp_EodZeroPriceCheckPDT = CType(Me.Table,sp_EodZeroPriceCheckPDTDataTable)
            End Sub
            
            ''' <summary>
            ''' Both accessors index by the cached column object. The getter reads the default
            ''' version, so during an open BeginEdit it returns the proposed string, otherwise the
            ''' current one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestMessage() As String
                Get
                    ' Only InvalidCastException is turned into StrongTypingException. Any other
                    ' exception from the indexer passes through unchanged, for example
                    ' DeletedRowInaccessibleException when the row is Deleted.
                    Try 
                        ' Option Strict Off makes this CType a runtime conversion, and converting
                        ' a DBNull cell to String throws InvalidCastException. Call
                        ' IsTestMessageNull first when the column may be empty.
                        Return CType(Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn),String)
                    Catch e As InvalidCastException
                        ' The StrongTypingException names the column and table, and it keeps the
                        ' original cast failure as the inner exception.
                        Throw New StrongTypingException("The value for column 'TestMessage' in table 'sp_EodZeroPriceCheckPDT' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An empty string is a real value, not DBNull, so IsTestMessageNull stays
                    ' False after assigning "". Only SetTestMessageNull makes the cell null.
                    Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Call this before reading TestMessage whenever DBNull is possible. If it returns True
            ''' the getter throws StrongTypingException, and if it returns False the getter returns
            ''' the stored string, which may be empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTestMessageNull() As Boolean
                ' The test uses the column object rather than the column's name, so it checks the
                ' same cell that the TestMessage getter reads.
                Return Me.IsNull(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn)
            End Function
            
            ''' <summary>
            ''' After this call, reading TestMessage throws StrongTypingException until the setter
            ''' assigns a new string. SetTestMessageNull and the setter are the only two members
            ''' here that change the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTestMessageNull()
                ' The null goes through the same indexer as the setter, so column events fire and
                ' the row state changes just as they do for an ordinary string write.
                Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class LorvoVexMasterExtHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Set once by the constructor and never reassigned. Every property below reaches its
            ''' cell through this table's column objects, so all reads and writes use the owning
            ''' table's schema.
            ''' </summary>
            Private tableLorvoVexMasterExtHst As LorvoVexMasterExtHstDataTable
            
            ''' <summary>
            ''' Runs only from the DataTable's row creation, because the DataRowBuilder argument can
            ''' only come from there. All the accessors of this class depend on the table field that
            ''' this constructor sets.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The cast needs Me.Table, and Me.Table only has a value after MyBase.New has read
                ' the builder.
                MyBase.New(rb)
                ' The same ownership rule applies as for sp_EodZeroPriceCheckPDTRow: the cast
                ' throws if the row belongs to any table other than a LorvoVexMasterExtHstDataTable.
                Me.tableLorvoVexMasterExtHst = CType(Me.Table,LorvoVexMasterExtHstDataTable)
            End Sub
            
            ''' <summary>
            ''' An Integer holds -2147483648 to 2147483647. With Visual Basic's default overflow
            ''' checking, an Integer expression that leaves that range throws OverflowException
            ''' before the setter is ever reached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Unlike TestMessage, there is no Try around this cast. A DBNull here surfaces
                    ' as a plain InvalidCastException, not a StrongTypingException. This class has
                    ' no Is...Null helpers, so use DataRow.IsNull with qMasterFlagColumn when the
                    ' value may be missing.
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' Writing to an Unchanged row moves it to Modified, so GetChanges on the table
                    ' or dataset includes this row until AcceptChanges is called.
                    Me(Me.tableLorvoVexMasterExtHst.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter and setter pass the Date through unchanged. Any time of day in the value
            ''' stays part of it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' Date is a structure and cannot hold DBNull, so a missing HistoryDate throws
                    ' on read instead of returning an empty date.
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.HistoryDateColumn),Date)
                End Get
                Set
                    ' Because the time of day is kept, comparing two HistoryDate values with =
                    ' compares date and time together. Compare the .Date of each side to match by
                    ' day only.
                    Me(Me.tableLorvoVexMasterExtHst.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String is immutable, so the only way to change this cell is the setter. Nothing done
            ''' to a string obtained from the getter can alter the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' With Option Strict Off, CType from Object to String is Visual Basic's
                    ' runtime conversion. A non-string value in the cell, such as a number, would
                    ' come back as its text form rather than being rejected.
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexMasterExtHst.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Neither accessor trims or normalises the text. A value with trailing spaces, such as
            ''' "A1 ", reads back unchanged and does not equal "A1".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qLoanAccCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.qLoanAccCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexMasterExtHst.qLoanAccCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal keeps its scale. 12.50D prints as "12.50" and 12.5D prints as "12.5", yet
            ''' the two compare equal with =. Compare amounts as numbers, not as formatted text.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntEarned() As Decimal
                Get
                    ' The five amounts in this class are Decimal, so sums among them are exact in
                    ' base 10. For example, 0.10 + 0.20 gives exactly 0.30, where the same sum in
                    ' Double does not. Keep new amount columns Decimal to preserve this.
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.IntEarnedColumn),Decimal)
                End Get
                Set
                    ' Writing a Decimal boxes it into the cell through the indexer. The next read
                    ' unboxes it with the CType in the getter above.
                    Me(Me.tableLorvoVexMasterExtHst.IntEarnedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal subtraction is exact. For example, 100.00 minus 99.99 gives exactly 0.01, so
            ''' testing a difference between IntEarned and IntPaid against 0D gives an exact answer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntPaid() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.IntPaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexMasterExtHst.IntPaidColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal arithmetic that goes beyond about 7.9E28 in magnitude throws
            ''' OverflowException. It does not lose precision silently or produce infinity.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntCapitalise() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.IntCapitaliseColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexMasterExtHst.IntCapitaliseColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Math.Round on a Decimal rounds half to even by default. For example,
            ''' Math.Round(0.125D, 2) gives 0.12 and Math.Round(0.135D, 2) gives 0.14. Pass
            ''' MidpointRounding.AwayFromZero to round halves up instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PenaltyIntPaid() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.PenaltyIntPaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexMasterExtHst.PenaltyIntPaidColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading any of the five amounts on a Deleted row throws
            ''' DeletedRowInaccessibleException. Me(column, DataRowVersion.Original) still reads the
            ''' value the row held before it was deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpensePaid() As Decimal
                Get
                    ' The getter takes no version argument, so it always reads the default version
                    ' of the cell.
                    Return CType(Me(Me.tableLorvoVexMasterExtHst.ExpensePaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexMasterExtHst.ExpensePaidColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstExtHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Like the constructors of the other row types, this one runs only from the
            ''' DataTable's row creation. Every accessor below uses the table field set here to find
            ''' its column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The same ownership rule applies: the cast throws unless the row belongs to a
                ' pvLorvoVexPositionMstExtHstDataTable.
                Me.tablepvLorvoVexPositionMstExtHst = CType(Me.Table,pvLorvoVexPositionMstExtHstDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter unboxes the cell into an Integer. With Option Strict Off, CType also
            ''' accepts other numeric cell values and converts them, rounding or throwing
            ''' OverflowException when a value falls outside the Integer range.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' There is no Try around this cast, so a DBNull in any column of this row
                    ' surfaces as InvalidCastException. The same holds for every getter below.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' Writing a value raises the table's ColumnChanging and ColumnChanged events
                    ' before the new value becomes visible to other readers of the row.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A missing HistoryDate throws on read, because Date is a structure and cannot
            ''' represent DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' The first three columns here have the same names and types as in
                    ' LorvoVexMasterExtHstRow (qMasterFlag Integer, HistoryDate Date, qMasterID
                    ' String). Code that handles both row types can rely on that.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The accessors do no validation. Any String, including an empty one, is stored and
            ''' read back as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' None of the accessors in this class links one column to another. Setting
            ''' qProductType leaves every Decimal, Double and Date column exactly as it was.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Two Dates 90 whole days apart give a TimeSpan whose Days is 90. Days counts only
            ''' whole days, so a gap of 89 days and 23 hours gives 89.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' PurchaseDate, MarketValueDate and MaturityDate are all Date. Subtracting one
                    ' from another gives a TimeSpan, whose Days property is a whole-day count.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueDate is read and written on its own. Nothing in this class checks it
            ''' against PurchaseDate or MaturityDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The three date columns can be compared directly with &lt; and &gt;. The accessors
            ''' enforce no order among them, so MaturityDate earlier than PurchaseDate is accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode, qStockCode and ParcelID are plain String columns. Since this class has no
            ''' Is...Null helpers, call DataRow.IsNull with the matching column before a typed read
            ''' whenever the cell may be empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The text is stored exactly as written. Case and spaces are kept, so two codes that
            ''' differ only in case count as different values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is a String, so any numeric-looking value keeps its leading zeros. For
            ''' example, "007" and "7" stay two distinct values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter unboxes the cell as Decimal. Multiplying UnitFaceValue by another Decimal
            ''' keeps the sum of both scales, so 100.00 times 1.25 gives 125.0000.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    ' CostSC and CostFC, like the market value and gain columns, are Decimal, so
                    ' totals built from them stay exact.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostFC keeps the full Decimal precision of the stored value. The accessor does no
            ''' rounding on read or write.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevCostFC is independent of CostFC. Setting one never updates the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status accepts any String, including an empty one. No fixed set of values is
            ''' enforced here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are separate Decimal cells. Writing one leaves the other
            ''' unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter converts with CType. A DBNull here throws InvalidCastException, as for
            ''' the other getters of this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are stored independently. This class never derives
            ''' one from the other or from ExchgRate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Any arithmetic between MarketValueFC and ExchgRate becomes Double unless ExchgRate
            ''' is first converted to Decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC is a separate Decimal cell. Reading or writing it has no effect on
            ''' MarketValueFC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading LastMarketValue on a Deleted row throws. Use DataRowVersion.Original on the
            ''' indexer to get the earlier value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.LastMarketValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is Double while the money columns are Decimal. In Visual Basic,
                    ' multiplying a Decimal by a Double yields a Double. For example,
                    ' MarketValueFC * ExchgRate with values 1000.10 and 1.25 is computed in binary
                    ' floating point. Convert with CDec first to keep a Decimal result.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExchgRateColumn),Double)
                End Get
                Set
                    ' CDec on a Double keeps at most 15 significant digits. For example, a rate of
                    ' 1.2345678901234567 becomes 1.23456789012346 before any Decimal arithmetic
                    ' starts.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock is a Decimal amount. Its DR and CR String cells are set
            ''' separately, and writing the amount does not touch them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' Each gain amount is followed by its DR and CR String pair. The exchange gain
                    ' and accrued interest columns follow the same pattern.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsStock is read and written like DRGainsStock. No accessor here requires the
            ''' two to differ or both to be set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg is stored on its own. This class does not compute it from the
            ''' market value or ExchgRate columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other code columns, this String is stored as given, with no trimming or
            ''' case change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Clearing this cell needs the row indexer with Convert.DBNull, because this class has
            ''' no Set...Null helper.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The five T-prefixed Decimal columns starting here are independent cells.
            ''' TUnrealisedGainsStock and UnrealisedGainsStock, for example, are never kept in step
            ''' by these accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal sums of TRealisedGain and TRealisedGainFX are exact. For example, 0.10 plus
            ''' 0.20 gives exactly 0.30.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter stores whatever Decimal it is given, including negative values and zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Changing this cell does not change UnrealisedGainsStock or any other column of the
            ''' row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Writing this cell on an Unchanged row marks the row Modified, just as writing any
            ''' other column does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is a plain Decimal cell. No accessor computes it from the gain columns
            ''' above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ValGainsColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double like
                    ' ExchgRate. Any arithmetic that mixes them with the Decimal columns is also
                    ' promoted to Double.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double division never throws. For example, 1.0/0.0 is Infinity and 0.0/0.0 is NaN,
            ''' and NaN = NaN is False. The same division in Decimal throws DivideByZeroException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is Double, so a price like 0.1 is held only approximately. For example,
            ''' 0.1 + 0.2 in Double prints as 0.30000000000000004 with round-trip formatting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are independent Double cells. The accessors never derive
            ''' one from the other or from the date columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Compare Double values within a tolerance, for example Math.Abs(a - b) &lt; 1E-9,
            ''' because values from separate calculations seldom match exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ValueYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' AccruedInterest is Decimal and is paired with the DRAccruedInt and
                    ' CRAccruedInt codes that follow.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt is stored as given. Setting AccruedInterest does not fill or clear it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter converts with CType, so reading a DBNull CRAccruedInt throws
            ''' InvalidCastException. DataRow.IsNull with the column tells callers beforehand.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRAccruedIntColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
