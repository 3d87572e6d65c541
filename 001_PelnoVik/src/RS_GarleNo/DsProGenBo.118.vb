Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnCheckTranRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' IsPercNull and SetPercNull make up the null pair for Perc, and the other Is and Set
            ''' pairs in this class have the same shape. Call the Is method before reading a value,
            ''' and call the Set method to clear the column. Because of DebuggerNonUserCode, the
            ''' debugger steps over these members when Just My Code is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPercNull() As Boolean
                ' IsNull is true only for DBNull. A column holding 0 or an empty string reports as
                ' not null.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn)
            End Function
            
            ''' <summary>
            ''' After SetPercNull, IsPercNull returns True on the same row. Inside BeginEdit, both
            ''' methods work on the proposed value until EndEdit or CancelEdit, and CancelEdit
            ''' brings back the value held before the edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPercNull()
                ' Writing DBNull counts as an ordinary edit. An Unchanged row becomes Modified,
                ' the column change events fire, and NoNullAllowedException is raised if the
                ' column does not allow nulls.
                Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsNull reads the column through the row's default version. On a row being edited it
            ''' reports the proposed value. On a Deleted row it throws
            ''' DeletedRowInaccessibleException instead of returning True or False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketpriceNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn)
            End Function
            
            ''' <summary>
            ''' Only the Marketprice column is cleared here. Marketvalue has its own pair of
            ''' methods, so a caller that wants both columns empty must call both Set methods.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketpriceNull()
                Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The result depends only on CloseCycle. The other columns of the row can hold DBNull
            ''' or values in any mix, so each one is tested on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCloseCycleNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn)
            End Function
            
            ''' <summary>
            ''' Take a row that was Unchanged before this call. RejectChanges restores its earlier
            ''' CloseCycle value, while AcceptChanges makes the DBNull the new original value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCloseCycleNull()
                Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsMarketvalueNull does not depend on IsMarketpriceNull. A row can carry a
            ''' Marketprice and no Marketvalue, or the reverse, so check each before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketvalueNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn)
            End Function
            
            ''' <summary>
            ''' On a Detached row, one created but not yet added to its table, writing DBNull only
            ''' changes the row's own value. The RowState stays Detached until the row is added to
            ''' the table's Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketvalueNull()
                Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_CheckInvalidTran_PriceThresHoldRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor sets this field once from Me.Table, and nothing reassigns it. Every
            ''' property and null method of this row gets its column objects from it. The class is
            ''' not declared Partial, so members for this row cannot go in another file unless this
            ''' declaration is changed.
            ''' </summary>
            Private tablesp_CheckInvalidTran_PriceThresHold As sp_CheckInvalidTran_PriceThresHoldDataTable
            
            ''' <summary>
            ''' The owning DataTable supplies the DataRowBuilder when it creates a row, for example
            ''' through NewRow. The new row starts Detached and stays that way until it is added to
            ''' the table's Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the builder's table. Because it runs
                ' first, Me.Table is already set when the next line reads it.
                MyBase.New(rb)
                ' CType fails with InvalidCastException unless the row belongs to a
                ' sp_CheckInvalidTran_PriceThresHoldDataTable. The constructor is Friend, so code
                ' outside this assembly cannot build a row directly and has to get one from the
                ' typed table.
                Me.tablesp_CheckInvalidTran_PriceThresHold = CType(Me.Table,sp_CheckInvalidTran_PriceThresHoldDataTable)
            End Sub
            
            ''' <summary>
            ''' qFundCode, qStockCode, qTrnCode and qProductType all wrap a String column in the
            ''' same way. Reads go through the row's default version, so inside BeginEdit they
            ''' return proposed values rather than the last accepted ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Unlike Price and PriceMovement, this getter has no Try block and no matching
                    ' Is*Null method. A DBNull here therefore throws the raw InvalidCastException
                    ' from CType, and callers can only treat the column as always filled. The same
                    ' holds for every other unguarded getter in this class.
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qFundCodeColumn),String)
                End Get
                Set
                    ' Each write raises the table's ColumnChanging and ColumnChanged events. A
                    ' ColumnChanging handler can look at or replace the proposed value before it
                    ' is stored.
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' When qStockCode is compared with a code held elsewhere, VB's = treats "" and Nothing
            ''' as equal but String.Equals does not. Pick the comparison that matches what an empty
            ''' code should mean.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qTrnCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qProductTypeColumn),String)
                End Get
                Set
                    ' If the table's qProductType column has a MaxLength, writing a longer string
                    ' raises ArgumentException. The same rule applies to every String setter in
                    ' this class.
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps the scale a value was stored with. For example, 1.50 and 1.5 compare
            ''' as equal, but ToString gives "1.50" and "1.5", so formatted output can differ
            ''' between rows whose values are equal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' UnitFaceValue is Decimal, while TranPrice, Price and PriceMovement are
                    ' Double. Mixing them needs an explicit conversion. Double arithmetic is
                    ' binary: 0.1 + 0.2 gives 0.30000000000000004 as a Double but exactly 0.3 as a
                    ' Decimal, so equality tests across the two types can fail.
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' A Double assigned here must be converted, and CDec of a Double rounds to 15
                    ' significant digits. For example, CDec(0.1 + 0.2) gives exactly 0.3, not the
                    ' Double's 0.30000000000000004.
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPrice and Price are separate columns. Code that compares them must allow for
            ''' Price being DBNull, because only Price has a null test, while TranPrice is read
            ''' without one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' TranPrice has no null guard. A DBNull here throws InvalidCastException, and
                    ' assigning Nothing stores 0.0.
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double arithmetic on Price never throws for division by zero. A Price of 0.0 as
            ''' divisor gives Infinity, or NaN when the dividend is also 0.0, so threshold checks
            ''' need their own guard for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    ' The cast is wrapped so that a DBNull in Price comes back as a
                    ' StrongTypingException, with the original InvalidCastException as its inner
                    ' exception. Call IsPriceNull first rather than catching this.
                    Try 
                        ' The Try catches only InvalidCastException. Other failures pass through
                        ' unchanged, such as DeletedRowInaccessibleException from reading a
                        ' Deleted row.
                        Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler for
                        ' DataException also catches this one. The message is fixed text naming
                        ' the column and the table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_CheckInvalidTran_PriceThresHold' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Price is typed Double, so assigning Nothing stores 0.0, not DBNull. Only
                    ' SetPriceNull clears the column.
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceMovement is stored on its own. Nothing here derives it from Price or TranPrice,
            ''' so it keeps whatever the loading query or a caller wrote into it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceMovement() As Double
                Get
                    ' A DBNull in PriceMovement surfaces as StrongTypingException.
                    ' IsPriceMovementNull is the check that avoids it.
                    Try 
                        ' In VB, CType from Object to Double is a conversion, not a plain unbox. A
                        ' stored value of another numeric type, or a numeric string, is converted,
                        ' and only a value that cannot convert reaches the Catch.
                        Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast failure is kept as InnerException. It shows the actual
                        ' source type when the cause needs tracing.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceMovement' in table 'sp_CheckInvalidTran_PriceThresHold'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with Price, Nothing becomes 0.0 here. Use SetPriceMovementNull to leave
                    ' the column empty.
                    Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For example, after SetPriceNull, IsPriceNull returns True and reading Price throws
            ''' StrongTypingException. Assigning Price = 12.5 then makes IsPriceNull return False
            ''' again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                ' A row that was Unchanged becomes Modified. If the Price column disallows nulls,
                ' this raises NoNullAllowedException.
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' When looping over the table, check this for every row before comparing PriceMovement
            ''' against a limit. Otherwise the first DBNull row stops the loop with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceMovementNull() As Boolean
                Return Me.IsNull(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn)
            End Function
            
            ''' <summary>
            ''' Only PriceMovement is cleared here. Price keeps its value, so afterwards the row has
            ''' a Price and no movement.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceMovementNull()
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Unlike the price threshold row, this class is declared Partial, so further members
            ''' for it can be written in another file with the same namespace and class nesting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Every property below reads and writes through this field. The cast throws if the
                ' row was built for any other table, which ties each row to its own
                ' pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable.
                Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
            End Sub
            
            ''' <summary>
            ''' CType from Object to Integer converts rather than unboxes. A non-integral value of
            ''' another numeric type rounds to even, so 2.5 becomes 2 and 3.5 becomes 4, and a value
            ''' outside the Integer range raises OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Assigning Nothing to this Integer stores 0. Code that tells flags apart by
                    ' value cannot distinguish an unset flag from 0 through this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' Each setter writes through the DataRow indexer, so the value must convert to
                    ' the column's DataType. A value that does not convert raises
                    ' ArgumentException, and a read-only column raises ReadOnlyException.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Date carries a time of day. HistoryDate = PurchaseDate is False for two values on
            ''' the same day at 00:00 and at 10:30, so compare their .Date parts to match by day.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' Date is a value type. Assigning Nothing stores 1 January of year 1, not
                    ' DBNull, and a DBNull already in the column throws on read. This applies to
                    ' all four date properties of this row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.HistoryDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' An empty string and DBNull differ here. An empty string reads back as "",
                    ' but DBNull throws.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Subtracting two Date values gives a TimeSpan, and its Days property drops partial
            ''' days. For example, (MaturityDate - PurchaseDate).Days is 1 for a gap of 36 hours.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.PurchaseDateColumn),Date)
                End Get
                Set
                    ' Writing to a row already in a table marks it Modified, but an Added row
                    ' stays Added. HasVersion(DataRowVersion.Original) shows whether an earlier
                    ' value exists to restore.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate are independent columns.
            ''' No order between them is checked here, so a MaturityDate earlier than PurchaseDate
            ''' is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DateDiff(DateInterval.Day, PurchaseDate, MaturityDate) counts the calendar-day
            ''' boundaries between the two dates. It is negative when MaturityDate comes first, so
            ''' code that expects a remaining term should test the sign.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' These codes have the same names and String type as those on the price threshold row,
            ''' so they compare directly with =. The case and whitespace caveat given for Status
            ''' applies to them too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' ParcelID is a String with no null guard, so a DBNull in it throws on read
                    ' like every other column of this row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' UnitFaceValue is Decimal here, as in the price threshold row, so values
                    ' copied between the two rows need no conversion.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are separate stored columns. Nothing in this row ties them to each
            ''' other or to ExchgRate, so changing one leaves the other as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CostSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DevCostFC is read and written like CostFC, and no relation between the two is
            ''' enforced in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DevCostFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    ' Status is read as plain text. Any comparison against it is case and
                    ' whitespace sensitive unless the caller normalises it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StatusColumn),String)
                End Get
                Set
                    ' Status is written as given. No list of allowed values is checked here, so
                    ' any string the column itself accepts is stored.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal holds 28 to 29 significant digits and raises OverflowException above about
            ''' 7.9E+28. Double would return Infinity instead, so an oversized product of these
            ''' amounts fails with an exception rather than producing a bad number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BookValueColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict On, a Double assigned here needs CDec. With Option
                    ' Strict Off the conversion happens implicitly and still rounds to 15
                    ' significant digits.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue1Int is a Decimal, so fractions are kept. CInt on it rounds to even, so 7.5
            ''' gives 8 and 6.5 gives 6.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal subtraction is exact. For example, MarketValueSC 1000.50 minus CostSC 900.25
            ''' gives exactly 100.25, and no binary rounding error builds up when such differences
            ''' are summed over many rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' To combine MarketValueFC with ExchgRate, convert the rate first. MarketValueFC *
            ''' CDec(ExchgRate) with 1000.50 and 1.25 gives exactly 1250.625.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC and LastMarketValue are plain stored amounts. This row enforces no
            ''' link between them and MarketValueFC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LastMarketValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is Double, while the cost, value and gain columns are Decimal.
                    ' Combining them needs CDec or CDbl. Going through Double keeps only about 15
                    ' to 17 significant digits, so large Decimal amounts can lose their last
                    ' digits.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchgRateColumn),Double)
                End Get
                Set
                    ' A rate written here is stored as the nearest Double. For example, 1.1
                    ' becomes 1.100000000000000088..., which still prints as 1.1, and CDec of it
                    ' gives back exactly 1.1.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock and UnrealisedGainsExchg are separate Decimal columns. Any
            ''' total of the two is left to the caller, and nothing checks it against the DR and CR
            ''' strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' DRGainsStock and CRGainsStock are strings, unlike the Decimal gain amounts
                    ' next to them. Treat them as text, and convert explicitly if a number is
                    ' needed.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DRGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CRGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    ' DRGainsExchg and CRGainsExchg are strings as well, so numeric parsing is up
                    ' to the caller.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock and
            ''' TUnrealisedGainsExchg are each read from their own column. This row does not add
            ''' them up or check them against the amounts above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TIncomeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TRealisedGainColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TRealisedGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal division by zero raises DivideByZeroException. For example, ValGains / 0D
            ''' throws, whereas the same division done in Double returns Infinity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValGainsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' CheckValReturn and Ratio are Double, while ValGains and the other amounts
                    ' are Decimal. Relating them needs an explicit conversion, and DBNull in
                    ' either column throws InvalidCastException on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double column can hold NaN, and in VB NaN = NaN is False. Ratio &lt;&gt; x is True
            ''' for every x when Ratio is NaN, so use Double.IsNaN to detect it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RatioColumn),Double)
                End Get
                Set
                    ' A Ratio computed as 0.0 / 0.0 is stored here as NaN without any error,
                    ' because Double division by zero does not throw.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RatioColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
