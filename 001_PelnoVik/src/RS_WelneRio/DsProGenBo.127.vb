Imports System.Xml.Serialization

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode on every member makes the debugger step over these accessors when
        ''' Just My Code is on, so set breakpoints in the calling code. GeneratedCode marks this as
        ''' typed DataSet designer output, and hand edits are lost when the dataset is regenerated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyPairNull() As Boolean
            ' IsNull is True only when the stored value is DBNull. Call it before reading the
            ' matching typed property, because a typed getter throws on DBNull instead of
            ' returning a default.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn)
        End Function
        
        ''' <summary>
        ''' Assigning DBNull goes through the same row indexer as a typed setter, so the table
        ''' raises ColumnChanging and ColumnChanged, and a handler of either event can throw to
        ''' reject the change. If the column has AllowDBNull set to False, the write fails with
        ''' NoNullAllowedException and the value is not cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyPairNull()
            ' Convert.DBNull is DBNull.Value, so after this call IsqCurrencyPairNull returns True.
            ' Use this call to clear the column rather than assigning a default through a typed
            ' setter.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row in the Deleted state has no current version to test, so this call throws
        ''' DeletedRowInaccessibleException instead of returning True or False. Check RowState first
        ''' when the rows may include deleted ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerTypeNull() As Boolean
            ' Each Is...Null and Set...Null pair below works the same way, each on its own column.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit and EndEdit pair the DBNull goes into the proposed version, so
        ''' CancelEdit brings back the earlier value. IsqDerTypeNull already reports True before
        ''' EndEdit, because IsNull reads the proposed version while an edit is open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerTypeNull()
            ' RejectChanges after this call restores the value the column held before it, as long
            ' as AcceptChanges has not run in between.
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test passes the DataColumn object from this row's own table, so no name lookup is
        ''' done and a mistyped column string cannot slip in. IsNull throws ArgumentException when
        ''' given a DataColumn that belongs to a different table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFixingPriceNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn)
        End Function
        
        ''' <summary>
        ''' Unique and foreign-key constraints that involve FixingPrice are checked on this write
        ''' unless the DataSet has EnforceConstraints set to False. In that case they are checked
        ''' when EnforceConstraints is set back to True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFixingPriceNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull compares only against DBNull, so any stored value counts as present. A zero in
        ''' iCalcMethod makes this return False, and only a cleared column returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiCalcMethodNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn)
        End Function
        
        ''' <summary>
        ''' For a row that was loaded and accepted, the value before clearing stays in the Original
        ''' version until AcceptChanges runs. Reading the column with DataRowVersion.Original still
        ''' returns it after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiCalcMethodNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A string made only of spaces is not DBNull, so IsValCodeNull returns False for it.
        ''' Callers that treat blank codes as missing need their own check on top of this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn)
        End Function
        
        ''' <summary>
        ''' Calling this on a row that already holds DBNull still counts as a write. The change
        ''' events fire again, and an Unchanged row becomes Modified even though the value is the
        ''' same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The answer reflects the row at the moment of the call, and any later write through the
        ''' indexer or SetReferenceNoNull changes it. Test right before the read instead of keeping
        ''' an earlier result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReferenceNoNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn)
        End Function
        
        ''' <summary>
        ''' On a Detached row from NewRow the assignment still works and RowState stays Detached.
        ''' The cleared value takes effect in the table once the row is added to its Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReferenceNoNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this column is copied from one row to another, branching on this test and calling
        ''' SetqVoucherIDNull on the target keeps empty values empty instead of replacing them with
        ''' a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqVoucherIDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqVoucherIDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table. Every property in this row reads and writes its
        ''' column through this field, which the constructor fills once.
        ''' </summary>
        Private tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so outside callers get rows from the owning table, for
        ''' example through NewRow or a fill, and never construct them directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table. Me.Table is usable
            ' only after this call, so the cast below has to come second.
            MyBase.New(rb)
            ' This cast succeeds only when the builder belongs to a
            ' pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable. A row from any
            ' other table type fails here with InvalidCastException. Caching the result spares a
            ' cast on every property access.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
        End Sub
        
        ''' <summary>
        ''' Each property of this row has the same shape. The getter converts the stored Object with
        ''' CType and turns a failed cast into StrongTypingException, and the setter writes the
        ''' value through the cached table field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' CType from Object uses Visual Basic's runtime conversion, so a stored value that
                ' is not already an Integer is converted instead of rejected. A Decimal 2.5
                ' becomes 2 and 3.5 becomes 4, because halves round to the even neighbour.
                Try 
                    ' If the column holds DBNull, this CType raises InvalidCastException, and the
                    ' Catch turns it into StrongTypingException naming the column and the table.
                    ' For a column that may be empty, test Me.IsNull with the column before
                    ' reading it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message always blames DBNull, but any InvalidCastException from the line
                    ' above ends up here. The original exception is passed as the inner exception,
                    ' so the real cause is kept.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                            "oldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes straight into the row, so the DataColumn rules apply: value
                ' conversion to the column type, ReadOnly, AllowDBNull and table constraints.
                ' Writing to an Unchanged row makes it Modified.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HistoryDate comes back exactly as stored. Comparisons between two Date properties of
        ''' this row, such as HistoryDate against MarketValueDate, compare ticks and ignore
        ''' DateTimeKind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Try 
                    ' Date is a value type, so an empty HistoryDate can never come back as
                    ' Nothing. It always surfaces as StrongTypingException. The same holds for
                    ' every Date, Decimal, Double, Integer and Short property in this row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this message are literal text, not read from
                    ' the DataColumn. The message stays as written even if ColumnName or TableName
                    ' is changed at run time.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                            "oldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing passed to this setter arrives as Date.MinValue and is stored as a real
                ' value, not as DBNull. To empty the column, assign Convert.DBNull through the row
                ' indexer.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID, qMasterID, qFundCode, FundName, qStockCode and Status are the String
        ''' properties of this row. Reading any of them needs the column to be non-null, and a
        ''' stored number or date is turned into text by the conversion instead of being rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    ' String getters also throw on DBNull instead of returning Nothing or an empty
                    ' string, because Visual Basic cannot convert DBNull to String.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                            "byStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' When the column has MaxLength set, a longer string is rejected by the DataColumn
                ' with ArgumentException rather than cut short.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    ' Only InvalidCastException is caught here. Other failures from this read,
                    ' such as DeletedRowInaccessibleException on a Deleted row, reach the caller
                    ' unwrapped and with their own message.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                            "ingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The gap between two Date properties such as PurchaseDate and MaturityDate comes from
        ''' Subtract. Its Days part truncates toward zero, so a difference of 10 days and 22 hours
        ''' gives 10, and a PurchaseDate later than MaturityDate gives a negative count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                            "HoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any time of day in the assigned value is stored too. An equality test against a
                ' value at midnight fails when the stored value carries hours, so compare the Date
                ' parts when only the day matters.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueDate is a column of its own. Writing MarketValueSC or MarketValueFC through
        ''' their setters leaves it unchanged, so code that updates both must set each one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                            "ndHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A check such as MaturityDate &lt; HistoryDate reads both columns, and either one holding
        ''' DBNull makes the whole expression throw. Test both with Me.IsNull before comparing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                            "HoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored text as it is, including trailing spaces. Under an ordinal
        ''' comparison "ABC " and "ABC" differ, so lookups on qFundCode or qStockCode must normalise
        ''' both sides or match exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                            "ingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldi"& _ 
                            "ngbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                            "dingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal read from here multiplies exactly with other Decimals and keeps the scale of
        ''' both operands. For example, 1000.00D times 0.25D gives 250.0000D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    ' Decimal holds base-10 amounts exactly. For example, 0.1D + 0.2D equals 0.3D,
                    ' so sums of face, cost, book and market values do not drift.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                            "HoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Passing a Double to this setter needs a conversion. CDec(0.1 + 0.2) gives 0.3,
                ' because conversion from Double keeps at most 15 significant digits.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    ' CostSC and CostFC are separate columns. Reading both needs both to be
                    ' non-null, and neither value is derived from the other here.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                            "gbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sums of CostFC over many rows stay exact in Decimal. Adding 1.005D three times gives
        ''' exactly 3.015D, with no rounding residue to clean up before comparing totals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                            "gbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property accepts any string. Only constraints on the DataColumn, or handlers of
        ''' ColumnChanging that throw, can reject a particular Status value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                            "gbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                ' A stored whole number such as 500 converts to Decimal 500 with no decimal
                ' places. Decimal keeps the scale it was given, so 500D and 500.00D compare equal
                ' but print differently.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHold"& _ 
                            "ingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue1Int is read and written as Decimal, so a value like 12.75 comes back as 12.75,
        ''' with no rounding to a whole number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                            "dHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal.Round(MarketValueSC, 2) rounds halves to even by default, so 2.345 becomes 2.34
        ''' and 2.355 becomes 2.36. Pass MidpointRounding.AwayFromZero when halves must always go
        ''' up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                            "HoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                            "HoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subtracting one of this row's Decimal fields from LastMarketValue is exact. For example,
        ''' 100.10D minus 99.95D gives 0.15D with no binary residue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                            "ndHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Double
            Get
                Try 
                    ' AccruedInterest is Double, while the cost, book and market value fields are
                    ' Decimal. Combining them needs an explicit conversion. The Double side is
                    ' binary, so 0.1 + 0.2 gives 0.30000000000000004 rather than 0.3, and values
                    ' must be rounded before they are compared with Decimal totals.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelectCurrentB"& _ 
                            "ondHoldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal to this Double property needs a conversion that can lose
                ' digits. CDbl(0.1D) is the nearest binary value, not exactly one tenth, so a
                ' round trip back to Decimal may not reproduce the input.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LCD and NCD follow the same DBNull rule as the other Date fields. The row does not check
        ''' their order against each other, so whatever order was stored is what is read back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldingby"& _ 
                            "StockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHolding"& _ 
                            "byStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    ' UTFlag is Short, so values must fall between -32768 and 32767. The column's
                    ' DataType decides what the setter accepts.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                            "gbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 40000 needs an explicit conversion in the caller, and CShort(40000)
                ' raises OverflowException before this setter runs. The getter's Catch handles
                ' only InvalidCastException, so an overflow during a read is not wrapped either.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    ' PurchaseYTM is Double like AccruedInterest, and the same conversion and
                    ' rounding rules apply when it is mixed with Decimal fields.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                            "oldingbyStockFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column stores Double, Double.NaN passes through this setter as an
                ' ordinary value and is not DBNull. Me.IsNull then returns False for the column,
                ' while a comparison such as PurchaseYTM > 0 is False.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
