Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_GetBloombergIntegrationPositionRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these members while Just My Code is
            ''' on. Turn that option off to break inside them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNew_ClassificationNull() As Boolean
                ' True only when the New_Classification cell holds DBNull. Check this before
                ' reading the column through a typed getter.
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn)
            End Function
            
            ''' <summary>
            ''' Pairs with IsNew_ClassificationNull. Both use the same column object, so a value
            ''' cleared here reads as empty there at once, with no AcceptChanges or save needed in
            ''' between.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNew_ClassificationNull()
                ' Writes DBNull, so IsNew_ClassificationNull returns True afterwards.
                Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Like every Is...Null function in this file, this only reads the cell. It changes
            ''' neither the value nor the row state, so it can be called as often as needed before a
            ''' typed read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPortfolio_Name_2Null() As Boolean
                ' Same pattern as New_Classification. True only while Portfolio_Name_2 holds
                ' DBNull.
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column)
            End Function
            
            ''' <summary>
            ''' Clearing a cell counts as an edit. On a row that is attached to its table and
            ''' Unchanged, this indexer write moves RowState to Modified, just as assigning a real
            ''' value would.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPortfolio_Name_2Null()
                ' If the column is defined with AllowDBNull set to False, the indexer refuses this
                ' write with NoNullAllowedException and the previous value stays in the cell.
                Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetMstDistinctByFundStockMasterIDRow
            Inherits DataRow
            
            ''' <summary>
            ''' The typed table is cached at construction so every accessor reaches its column
            ''' object directly, with no lookup by column name on each read.
            ''' </summary>
            Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
            
            ''' <summary>
            ''' The cached table field below is assigned only here and is Private to this
            ''' non-partial class. Each row object therefore stays bound to the one table it was
            ''' built for.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The Friend constructor takes a DataRowBuilder, so rows of this type come from
                ' their own table (NewRow or a fill). They are never created with New from outside
                ' the assembly.
                MyBase.New(rb)
                ' Me.Table is only filled in by MyBase.New, so this cast has to come after that
                ' call. A row built for any other table type fails here with InvalidCastException,
                ' not later inside an accessor.
                Me.tablesp_GetMstDistinctByFundStockMasterID = CType(Me.Table,sp_GetMstDistinctByFundStockMasterIDDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads and writes one cell through the DataRow indexer. Column constraints and
            ''' column-change events apply exactly as they would for untyped access by column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' The Try covers both the indexer read and the cast, but only
                    ' InvalidCastException is caught. Reading a deleted row raises
                    ' DeletedRowInaccessibleException from the indexer, and that passes through
                    ' unwrapped.
                    Try 
                        ' CType from DBNull to String fails with InvalidCastException, which is
                        ' rewrapped below so callers get a StrongTypingException that names the
                        ' column. Test IsqFundCodeNull first wherever the column may be empty.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        ' The message is split across two literals, and the joined text reads "is
                        ' DBNull.". The column and table names are written into the text, so keep
                        ' them in step if the column or table is renamed.
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the DataRow indexer. It raises the table's
                    ' ColumnChanging and ColumnChanged events and, on an attached Unchanged row,
                    ' sets RowState to Modified.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode follows qFundCode step for step: the same Try, the same wrapping, but its
            ''' own column object and its own column name in the message.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Call IsqStockCodeNull first when a row may have no stock code. Otherwise an
                    ' empty cell reaches the caller as the StrongTypingException below.
                    Try 
                        ' While BeginEdit is open, the indexer returns the proposed value, so this
                        ' getter sees an edit in progress before EndEdit commits it.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        ' The caught InvalidCastException becomes the inner exception, so the
                        ' original conversion message is still there for anyone logging the full
                        ' exception chain.
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_GetMstDistinctByFundStockMasterID' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' This setter and SetqStockCodeNull are the only members of this class that
                    ' write the stock code cell. Neither checks the value, so only the column
                    ' definition limits what is stored.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID holds text, so ordering and equality follow string rules. For example,
            ''' "10" sorts before "9" under ordinal comparison, and "007" is not equal to "7".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' Same DBNull guard as the other string columns. Call IsqMasterIDNull first
                    ' when the value may be missing.
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qMasterID' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Assigning an empty string stores an empty string, not DBNull.
                    ' IsqMasterIDNull then returns False, and the getter returns "" without
                    ' throwing.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns the stored text unchanged. Nothing here trims or normalises it,
            ''' so " 12" and "12" stay two different values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn),String)
                    Catch e As InvalidCastException
                        ' Each property has its own hard-coded message. A property copied to add a
                        ' column needs both the column reference and this text changed.
                        Throw New StrongTypingException("The value for column 'ParcelID' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Writes only the current value. The original value from the last
                    ' AcceptChanges stays available to RejectChanges until the row is accepted
                    ' again.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter applies no time-zone or Kind conversion of its own. The Date comes back
            ''' as the cell holds it, time of day included.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' Same DBNull rule as qFundCode. A Date cannot hold Nothing, so an empty
                        ' cell is only detectable through IsMaturityDateNull, never from a
                        ' returned value.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn),Date)
                    Catch e As InvalidCastException
                        ' Like the string columns, an empty date throws StrongTypingException
                        ' here, and the original InvalidCastException is kept as its inner
                        ' exception.
                        Throw New StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetMstDistinctByFundStockMasterID' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing to a Date stores Date's default value (midnight, 1 January
                    ' of year 1), not DBNull. Use SetMaturityDateNull to store an empty cell.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double can also hold NaN and the infinities, and the setter stores them like any
            ''' other number. None of them counts as the empty cell that IsPurchaseYTMNull reports.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        ' An empty cell throws here rather than returning 0, so a zero yield and a
                        ' missing yield can only be told apart through IsPurchaseYTMNull.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn),Double)
                    Catch e As InvalidCastException
                        ' The message text names PurchaseYTM and this table, so an exception
                        ' logged from a loop over rows shows which column was empty.
                        Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_GetMstDistinctByFundStockMasterID' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0.0, which reads back as a real yield of zero.
                    ' SetPurchaseYTMNull is the only way to leave this cell empty.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same shape as qFundCode. All seven typed properties of this row, from qFundCode to
            ''' qInvType, each have a matching Is...Null and Set...Null pair below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qInvType' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' A setter call on a deleted row fails in the indexer, the same way the
                    ' getter's read does.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Use this before any typed read that may meet an empty cell. It costs one IsNull call
            ''' and avoids the throw-and-catch path in the getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' Checks the column object rather than a name string, so renaming the column
                ' cannot leave this check pointing at a column that no longer exists.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clearing is an ordinary pending edit. On a row that was Unchanged before,
            ''' RejectChanges brings back the earlier fund code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' After this call, IsqFundCodeNull returns True and the qFundCode getter throws
                ' until a value is assigned again.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks the default version of the cell. During an open BeginEdit, a cell cleared in
            ''' that edit already reads as empty here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Writing DBNull is refused with NoNullAllowedException if the column is defined with
            ''' AllowDBNull set to False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only for DBNull. An empty string in qMasterID returns False here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading ParcelID whenever the source may leave the parcel unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Call this before MaturityDate when looping over rows. Otherwise a single empty date
            ''' ends the loop with StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsMaturityDateNull returns True until a Date is assigned through
            ''' MaturityDate again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tells an empty yield apart from zero. For example, a cell holding 0.0 returns False
            ''' here, and a DBNull cell returns True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn)
            End Function
            
            ''' <summary>
            ''' The only member of this class that can leave the yield empty. PurchaseYTM's setter
            ''' always stores a number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same check as the other Is...Null functions, for the qInvType column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqInvTypeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn)
            End Function
            
            ''' <summary>
            ''' Like the other Set...Null subs, the change raises column-change events just as an
            ''' assigned value does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqInvTypeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodValMethod_MainRow
            Inherits DataRow
            
            ''' <summary>
            ''' Assigned only in the constructor below. No member of this class reads it.
            ''' </summary>
            Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
            
            ''' <summary>
            ''' The only member of this row class besides the field. All column access goes through
            ''' DataRow's own members.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' This row stores only its typed-table reference. Column values are reachable
                ' solely through the base DataRow indexer.
                Me.tablesp_EodValMethod_Main = CType(Me.Table,sp_EodValMethod_MainDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Inherits DataRow
            
            ''' <summary>
            ''' Built only through the typed table's row creation. Friend access keeps outside code
            ''' from calling New with a builder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Same ordering as the other rows: the base constructor sets Me.Table before this
                ' cast reads it.
                Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(Me.Table,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
            End Sub
            
            ''' <summary>
            ''' No getter in this class catches anything. Any failure during a read reaches the
            ''' caller exactly as the framework raised it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' This getter has no Try block and the row has no IsNull helpers, so a DBNull
                    ' cell makes CType throw a plain InvalidCastException instead of a
                    ' StrongTypingException. Callers must either rely on every column being filled
                    ' or test row.IsNull with the column themselves before reading.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn),String)
                End Get
                Set
                    ' Setters in this class write straight through the indexer with no checks of
                    ' their own. The column definition alone decides what is accepted.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read as text. Nothing on the way out trims the value or changes its case, so compare
            ''' transaction codes against the exact stored form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Another unguarded string getter. An empty product type throws InvalidCastException
            ''' rather than returning Nothing or "".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string and DBNull are different cell states. Only the empty string can come
            ''' back through this getter; DBNull throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Both the read and the write use this row's cached table column, so renaming the
            ''' column in the table keeps this property working.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded pattern. Test row.IsNull with SettleGroupColumn first when settlement
            ''' grouping may be missing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No Is...Null helper exists in this class, so checking for a missing voucher must be
            ''' done with the base IsNull and the column object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned as text even when it holds digits. Numeric comparison needs an explicit
            ''' conversion by the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' Option Strict Off lets CType convert the boxed cell by Visual Basic rules
                    ' instead of a strict unbox. The value must fit in Short, -32768 to 32767, or
                    ' the conversion fails with OverflowException; for example, 40000 cannot come
                    ' back through this getter.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn),Short)
                End Get
                Set
                    ' The Short value is boxed and passed to the indexer. If the column's DataType
                    ' is a different numeric type, the indexer converts the value on the way in.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same property name as qFundCode in sp_GetMstDistinctByFundStockMasterIDRow, but a
            ''' different table and column object. That getter wraps empty cells in
            ''' StrongTypingException, and this one does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain string accessor. A missing value throws on read, with no wrapping.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' Like every typed getter in this row, an empty TradeDate throws
                    ' InvalidCastException. No returned Date value can stand for an empty cell.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn),Date)
                End Get
                Set
                    ' Assigning Nothing here stores Date's default (1 January of year 1), which
                    ' then reads back as an ordinary trade date.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each date in this row is read on its own. Nothing here checks how TradeDate,
            ''' ValueDate and PayDate are ordered relative to each other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded Date read as TradeDate. An empty PayDate throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Separate from the MaturityDate of sp_GetMstDistinctByFundStockMasterIDRow. That one
            ''' has IsMaturityDateNull and StrongTypingException, and this one has neither.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccDate follows the same rule: no empty-cell value exists, so a DBNull cell throws
            ''' on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other Date setters here, assigning Nothing stores year-1 midnight instead
            ''' of clearing the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RevDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RevDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor with no null handling. Guard with row.IsNull on qAssetAccTypeColumn
            ''' if the column can be empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded read. Code values are returned exactly as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCPCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' Prices are Double, so sums pick up binary rounding; for example, 0.1 + 0.2
                    ' gives 0.30000000000000004. Compare these values with a tolerance, not with
                    ' equality.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TranPriceColumn),Double)
                End Get
                Set
                    ' A Double write with no rounding. The stored value is the exact binary Double
                    ' passed in, so later reads compare equal only to that same Double.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Double handling as TranPrice. A difference between the two prices carries the
            ''' same rounding error, so test it against a tolerance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Empty cells throw InvalidCastException. No zero stands in for a missing price.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A yield held as Double, like PurchaseYTM in the other row. Here, though, an empty
            ''' cell throws InvalidCastException and there is no IsNull helper to test first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' WSProfit is Decimal while the price and yield columns above are Double.
                    ' Decimal keeps base-10 fractions exactly, so 0.1 + 0.2 is exactly 0.3 here.
                    ' Under Option Strict Off, mixing it with the Double columns converts
                    ' implicitly.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSProfitColumn),Decimal)
                End Get
                Set
                    ' When the column's DataType is Decimal, the stored value keeps its scale. For
                    ' example, 1.50 and 1.5 compare equal but print as "1.50" and "1.5".
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSProfitColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
