' Declares typed row classes nested in the DsProGenBo DataSet, each reading and writing the cells
' of its own DataTable through that table's column objects rather than through names or indexes.
' Each row caches its owning typed table when it is built, by casting DataRow.Table, and every
' accessor then picks its column from that cached table. Getters convert the stored Object with
' CType. A DBNull cell surfaces as StrongTypingException where the getter wraps the cast, and as
' the raw InvalidCastException where it does not. The Is…Null methods let callers test a nullable
' column before a typed read, and the Set…Null methods are the only way these classes write
' DBNull.
Imports System
Imports System.Data

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pPriceChangeCheckRow
            Inherits DataRow
            
            ''' <summary>
            ''' Test this before any typed read of UFV_2, because CType from DBNull to String or to
            ''' a value type raises InvalidCastException rather than returning a default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUFV_2Null() As Boolean
                ' DataRow.IsNull with a DataColumn checks this row's current value in that column,
                ' and the column object comes from tablepPriceChangeCheck, so it always belongs to
                ' the row's own table.
                Return Me.IsNull(Me.tablepPriceChangeCheck.UFV_2Column)
            End Function
            
            ''' <summary>
            ''' Clears UFV_2 by storing DBNull. If that column disallows nulls, DataRow raises
            ''' NoNullAllowedException here and the row keeps its old value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUFV_2Null()
                ' System.Convert.DBNull is the same object as DBNull.Value, so IsUFV_2Null returns
                ' True right after this assignment and keeps doing so until another value is
                ' written.
                Me(Me.tablepPriceChangeCheck.UFV_2Column) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with SetValGain_2Null. Both use the same column object, so the null state
            ''' written by one is exactly what the other reports.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValGain_2Null() As Boolean
                ' Reads the current version of the cell. On a row that was changed but not yet
                ' accepted, this reflects the new value and not the original.
                Return Me.IsNull(Me.tablepPriceChangeCheck.ValGain_2Column)
            End Function
            
            ''' <summary>
            ''' Writing through the row indexer raises the table's ColumnChanging and ColumnChanged
            ''' events when the row is attached to a table, so handlers see this clear like any
            ''' other edit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValGain_2Null()
                ' Example: a row holding a value in ValGain_2 moves to DBNull here, and
                ' IsValGain_2Null flips from False to True.
                Me(Me.tablepPriceChangeCheck.ValGain_2Column) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports True only for DBNull. A stored zero or an empty string counts as a value, so
            ''' those give False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsABFChangeNull() As Boolean
                ' The column object is looked up on every call from the cached typed table. No
                ' per-row copy of the column exists, so all rows of the table share it.
                Return Me.IsNull(Me.tablepPriceChangeCheck.ABFChangeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ABFChange. If a constraint or column rule rejects nulls, the
            ''' exception surfaces to the caller of this method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetABFChangeNull()
                ' Assigning DBNull marks the row Modified if it was Unchanged, so a later table
                ' update sees ABFChange as a changed column.
                Me(Me.tablepPriceChangeCheck.ABFChangeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Use before reading PriceChangeFC through a typed accessor, because a DBNull cell
            ''' cannot be cast to a typed value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceChangeFCNull() As Boolean
                ' Goes through DataRow.IsNull, which compares the cell against DBNull. A Nothing
                ' object reference is not what is being tested here.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceChangeFCColumn)
            End Function
            
            ''' <summary>
            ''' Clears PriceChangeFC. The paired Is method reports True afterwards, as traced for
            ''' UFV_2 above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceChangeFCNull()
                ' The same indexer write used by ordinary setters. Only the stored object differs,
                ' so validation and change events apply unchanged.
                Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same null test as PriceChangeFC, but applied to the separate PriceChangeSC column.
            ''' Each column tracks its null state independently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceChangeSCNull() As Boolean
                ' Example: with PriceChangeSC cleared and PriceChangeFC holding a value, this
                ' returns True while IsPriceChangeFCNull returns False.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceChangeSCColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into PriceChangeSC only. The other cells of the row are left as they
            ''' were.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceChangeSCNull()
                ' When a null is disallowed, DataRow throws NoNullAllowedException from this line,
                ' before any change event reports success.
                Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test Alert with this before a typed read, so a null cell never reaches a CType
            ''' conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAlertNull() As Boolean
                ' The result depends on the row's current cell value. Calling it repeatedly
                ' without an intervening write gives the same answer.
                Return Me.IsNull(Me.tablepPriceChangeCheck.AlertColumn)
            End Function
            
            ''' <summary>
            ''' Resets Alert to DBNull. This is the only shown way to write a null into that column
            ''' of this row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAlertNull()
                ' After this, IsAlertNull returns True. Writing any non-null value through the
                ' indexer turns it back to False.
                Me(Me.tablepPriceChangeCheck.AlertColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetRebateAmtListRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table already cast to its typed class. All accessors below go
            ''' through it, so it must be set before any property is used.
            ''' </summary>
            Private tablesp_GetRebateAmtList As sp_GetRebateAmtListDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly can construct a row. DataRowBuilder has no
            ''' public constructor and comes from DataTable when it creates rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first, because it attaches the row to its table.
                ' Without it, Me.Table would not be available for the cast on the next line.
                MyBase.New(rb)
                ' The cast fails with InvalidCastException if the builder's table is not an
                ' sp_GetRebateAmtListDataTable, so this row type can only live in that table type.
                Me.tablesp_GetRebateAmtList = CType(Me.Table,sp_GetRebateAmtListDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' The Try wraps only the cast. Any InvalidCastException is rethrown as
                    ' StrongTypingException with the original as its inner exception, and the
                    ' message names DBNull as the cause.
                    Try 
                        Return CType(Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        ' Example: when IsqStockCodeNull is True, reading qStockCode lands here.
                        ' When the cell holds a string, the cast returns it unchanged.
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_GetRebateAmtList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The indexer converts the value to the column's DataType and raises
                    ' column-change events, so a conversion or constraint error appears at the
                    ' assignment.
                    Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' This getter has no Try and the class has no IsqFundCodeNull. A DBNull in
                    ' qFundCode therefore reaches the caller as a plain InvalidCastException.
                    Return CType(Me(Me.tablesp_GetRebateAmtList.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetRebateAmtList.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateFeeRate() As Decimal
                Get
                    ' Of the decimal columns, RebateFeeRate and RebateAmt are the ones wrapped,
                    ' matching the two that have Is and Set null methods in this class.
                    Try 
                        ' Example: a stored 0.015D returns 0.015. A DBNull cell fails the cast and
                        ' is turned into StrongTypingException on the next lines.
                        Return CType(Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RebateFeeRate' in table 'sp_GetRebateAmtList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Decimal is a value type, so this setter cannot write DBNull. Use
                    ' SetRebateFeeRateNull for that.
                    Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    ' There is no Try here and no null test for MarketValueFC, so a DBNull in this
                    ' column reaches the caller as InvalidCastException.
                    Return CType(Me(Me.tablesp_GetRebateAmtList.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetRebateAmtList.MarketValueFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateAmt() As Decimal
                Get
                    ' Wrapped like RebateFeeRate, so a DBNull read reports StrongTypingException.
                    ' Callers can avoid it by checking IsRebateAmtNull first.
                    Try 
                        ' Example: RebateAmt set to 12.50D reads back as 12.50. After
                        ' SetRebateAmtNull the same read throws.
                        Return CType(Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RebateAmt' in table 'sp_GetRebateAmtList' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Only qStockCode, RebateFeeRate and RebateAmt have null tests in this class, and they
            ''' are the same three whose getters catch the cast failure.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' Uses the cached typed table's column object, which is the same one the
                ' qStockCode getter and setter use.
                Return Me.IsNull(Me.tablesp_GetRebateAmtList.qStockCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Clears qStockCode. A following qStockCode read throws StrongTypingException
                ' until a string is written back.
                Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRebateFeeRateNull() As Boolean
                ' Returns True when RebateFeeRate is DBNull. Check this before reading the Decimal
                ' property, which cannot represent null.
                Return Me.IsNull(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRebateFeeRateNull()
                ' If RebateFeeRate disallows nulls, DataRow throws NoNullAllowedException here.
                Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRebateAmtNull() As Boolean
                ' Use before reading RebateAmt. A True result means the getter would throw rather
                ' than return zero.
                Return Me.IsNull(Me.tablesp_GetRebateAmtList.RebateAmtColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRebateAmtNull()
                ' Writes DBNull into RebateAmt, and IsRebateAmtNull then returns True.
                Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' Like the rebate row, construction is limited to this assembly and depends on a
            ''' DataRowBuilder from the owning DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caches the typed table so that each property below can reach its column without
                ' casting Me.Table again. A table of another type fails this cast.
                Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' No getter in this class catches the cast, so a DBNull in any column surfaces
                    ' as InvalidCastException. CType uses VB runtime conversion, so any boxed
                    ' value convertible to Integer is accepted.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' A DBNull date fails this cast. A stored DateTime is returned with its time
                    ' part intact.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.HistoryDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' CType to String returns the stored string as is. A stored DBNull throws
                    ' instead of yielding Nothing.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qProductTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ParcelIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' This and the other decimal columns use the same bare cast, so a null cell in
                    ' any of them throws at the read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DevCostFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.StatusColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValue1IntColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LastMarketValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is read as Double while the money columns are Decimal, so values
                    ' combined with it need an explicit conversion in VB.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExchgRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' Read as a String, unlike the decimal UnrealisedGainsStock above it. The two
                    ' columns are typed and stored independently.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsStockColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsStockColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsExchgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TIncomeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    ' Example: a stored 100.25D returns 100.25. A DBNull cell throws
                    ' InvalidCastException at this line.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValGainsColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' Like ExchgRate, CheckValReturn is read as Double. It is the only other
                    ' Double-typed column in this row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CheckValReturnColumn),Double)
                End Get
                Set
                    ' The setter goes through the indexer, which converts the Double to the
                    ' column's DataType and raises column-change events when the row is attached
                    ' to a table.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CheckValReturnColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
