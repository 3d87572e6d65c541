' Supplies typed row classes for a DataSet: each one exposes columns of its table as properties,
' or as null tests and null setters, and reads and writes every cell through the DataRow indexer,
' keyed by a column object held on the row's typed parent table. The rows whose constructors
' appear here receive a DataRowBuilder when their table creates a row, and they cache that parent
' table cast to the matching typed table so each accessor reaches its column directly. Getters
' convert the stored Object with CType and make no DBNull test, so callers check nullness first
' where an Is...Null method exists. Set...Null methods write DBNull into the cell. All writes use
' the standard indexer, so row state, column events and constraint checks apply as for any
' DataRow.
Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spTransferFXGainsRow
            Inherits DataRow
            
            ''' <summary>
            ''' The debugger attribute makes the debugger step over this member, and the generator
            ''' attribute marks it as tool-produced. Every constructor, property and method in these
            ''' row classes carries the same pair of attributes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyCodeNull() As Boolean
                ' IsNull returns True only when the cell holds DBNull. Call this before reading
                ' the column through a cast, because converting DBNull to String, Date or a number
                ' with CType throws InvalidCastException.
                Return Me.IsNull(Me.tablespTransferFXGains.qCurrencyCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCurrencyCodeNull()
                ' After this write, IsqCurrencyCodeNull returns True. If the column's AllowDBNull
                ' is False, the indexer throws and the cell keeps its previous value.
                Me(Me.tablespTransferFXGains.qCurrencyCodeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDebitGLNull() As Boolean
                ' Works like IsqCurrencyCodeNull. The DebitGL and CreditGL pairs, and later the
                ' asset-account pairs, follow the same pattern: test with IsNull on the column,
                ' clear by writing DBNull.
                Return Me.IsNull(Me.tablespTransferFXGains.DebitGLColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDebitGLNull()
                ' Clearing the cell counts as a change. On an Unchanged row outside BeginEdit, the
                ' RowState becomes Modified and the previous value stays readable through the
                ' Original row version until AcceptChanges.
                Me(Me.tablespTransferFXGains.DebitGLColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCreditGLNull() As Boolean
                ' Checks the credit-side column independently of DebitGL, so a row can have one of
                ' the two filled and the other empty. Test each one before reading it.
                Return Me.IsNull(Me.tablespTransferFXGains.CreditGLColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCreditGLNull()
                ' Writes DBNull into CreditGL only. DebitGL is left as it is, so clearing both
                ' sides needs both setters.
                Me(Me.tablespTransferFXGains.CreditGLColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTransferAmtNull() As Boolean
                ' Testing the amount first avoids the InvalidCastException that a typed cast of an
                ' empty amount cell would raise.
                Return Me.IsNull(Me.tablespTransferFXGains.TransferAmtColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTransferAmtNull()
                ' After this call, IsTransferAmtNull returns True. An empty amount is different
                ' from zero: a 0 written through the indexer is a real value and IsNull reports
                ' False for it.
                Me(Me.tablespTransferFXGains.TransferAmtColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitCheckNull() As Boolean
                ' Same IsNull test, applied to the UnitCheck column of the same table.
                Return Me.IsNull(Me.tablespTransferFXGains.UnitCheckColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitCheckNull()
                ' Marks UnitCheck as missing. The write goes through the indexer, so
                ' ColumnChanging and ColumnChanged fire for this column.
                Me(Me.tablespTransferFXGains.UnitCheckColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDebitGLAssetAccNull() As Boolean
                ' Tests the debit asset-account column. It is separate from DebitGL, so one can be
                ' null while the other is filled.
                Return Me.IsNull(Me.tablespTransferFXGains.DebitGLAssetAccColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDebitGLAssetAccNull()
                ' Clears only the debit asset-account cell. The row's other columns are untouched.
                Me(Me.tablespTransferFXGains.DebitGLAssetAccColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCreditGLAssetAccNull() As Boolean
                ' Tests the credit asset-account column with the same IsNull check used above.
                Return Me.IsNull(Me.tablespTransferFXGains.CreditGLAssetAccColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCreditGLAssetAccNull()
                ' Clears the credit asset-account cell. It throws if that column does not allow
                ' DBNull.
                Me(Me.tablespTransferFXGains.CreditGLAssetAccColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAAPHMTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed parent table, set once in the constructor. Every property below uses it to
            ''' find its column object, so no column is looked up by name.
            ''' </summary>
            Private tableBoAAAPHMTrn As BoAAAPHMTrnDataTable
            
            ''' <summary>
            ''' Friend, because the DataTable builds rows through a DataRowBuilder and outside code
            ''' does not call this directly. MyBase.New must run first, since it is what attaches
            ''' the row to its table and makes Me.Table valid.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the row's table is not a
                ' BoAAAPHMTrnDataTable, so an instance of this class only ever lives in that table
                ' type.
                Me.tableBoAAAPHMTrn = CType(Me.Table,BoAAAPHMTrnDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' No DBNull test here: an empty ValueDate cell makes CType to Date throw, so
                    ' callers must know the column is filled before reading it.
                    Return CType(Me(Me.tableBoAAAPHMTrn.ValueDateColumn),Date)
                End Get
                Set
                    ' The indexer converts the value to the column's DataType, raises the column
                    ' events and checks constraints such as unique keys before the value is kept.
                    Me(Me.tableBoAAAPHMTrn.ValueDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtFundCode() As String
                Get
                    ' On DBNull this throws rather than returning Nothing or an empty string,
                    ' unlike calling ToString on the raw cell, which gives an empty string.
                    Return CType(Me(Me.tableBoAAAPHMTrn.ExtFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMTrn.ExtFundCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtStockCode() As String
                Get
                    ' Same pattern as ExtFundCode, but reading the stock-code column.
                    Return CType(Me(Me.tableBoAAAPHMTrn.ExtStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMTrn.ExtStockCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Reads qFundCode through the same cached table. The row also has ExtFundCode,
                    ' a separate column, and the two are not kept in step by this code.
                    Return CType(Me(Me.tableBoAAAPHMTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Reads qStockCode. It is independent of ExtStockCode, so a caller comparing
                    ' the two must read both.
                    Return CType(Me(Me.tableBoAAAPHMTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtUFV() As Decimal
                Get
                    ' CType from Object follows the Visual Basic conversion rules, so a Double
                    ' cell holding 1.25 comes back as 1.25D and a String cell is parsed. An empty
                    ' cell throws.
                    Return CType(Me(Me.tableBoAAAPHMTrn.ExtUFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAPHMTrn.ExtUFVColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HoldingDiff() As Decimal
                Get
                    ' Same Decimal conversion as ExtUFV. A negative value is returned as stored,
                    ' with no sign handling here.
                    Return CType(Me(Me.tableBoAAAPHMTrn.HoldingDiffColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAAPHMTrn.HoldingDiffColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MatchStatusDesc() As String
                Get
                    ' Plain String read. It throws on DBNull, like the other getters in this
                    ' class.
                    Return CType(Me(Me.tableBoAAAPHMTrn.MatchStatusDescColumn),String)
                End Get
                Set
                    ' Assigning Nothing to this property goes through the indexer like any other
                    ' value. Whether it is accepted depends on the column's settings, not on this
                    ' code.
                    Me(Me.tableBoAAAPHMTrn.MatchStatusDescColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAAPHMExcelColRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed parent table, set in the constructor and used by every property of this
            ''' row to reach its column.
            ''' </summary>
            Private tableBoAAAPHMExcelCol As BoAAAPHMExcelColDataTable
            
            ''' <summary>
            ''' Built only by the table through a DataRowBuilder. The base constructor runs first so
            ''' that Me.Table refers to the owning table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the owning table is not a
                ' BoAAAPHMExcelColDataTable.
                Me.tableBoAAAPHMExcelCol = CType(Me.Table,BoAAAPHMExcelColDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' String getter with no null test. It throws on an empty cell.
                    Return CType(Me(Me.tableBoAAAPHMExcelCol.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMExcelCol.qCPCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtFundCodeCol() As String
                Get
                    ' Reads ExtFundCodeCol. Its value is a String, whatever the content of the
                    ' cell it names.
                    Return CType(Me(Me.tableBoAAAPHMExcelCol.ExtFundCodeColColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMExcelCol.ExtFundCodeColColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtStockCodeCol() As String
                Get
                    ' Same pattern as ExtFundCodeCol, for the stock-code column.
                    Return CType(Me(Me.tableBoAAAPHMExcelCol.ExtStockCodeColColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMExcelCol.ExtStockCodeColColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtUFVCol() As String
                Get
                    ' Typed as String, while BoAAAPHMTrnRow exposes ExtUFV as Decimal, so values
                    ' from the two rows cannot be assigned to each other without conversion.
                    Return CType(Me(Me.tableBoAAAPHMExcelCol.ExtUFVColColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAPHMExcelCol.ExtUFVColColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            Inherits DataRow
            
            ''' <summary>
            ''' Created through a DataRowBuilder by the owning table. MyBase.New must precede the
            ''' cast on the next line, because Me.Table is set by the base constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caches the parent table in
                ' tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity, which every property of
                ' this row uses. The cast throws if the table is of another type.
                Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity = CType(Me.Table,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' CType to Integer rounds a fractional numeric cell to the nearest even
                    ' integer: 2.5 gives 2 and 3.5 gives 4. An empty cell throws.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' Date read with no DBNull test. An empty HistoryDate cell throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.HistoryDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' String read of qMasterID. It throws on DBNull, like every other getter in
                    ' this row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' Reads qProductType as a String. This row does not branch on the product
                    ' type; callers make any such decision.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qProductTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' PurchaseDate, MarketValueDate and MaturityDate are three separate columns,
                    ' and no ordering between them is enforced here.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    ' Date read for MarketValueDate. It is independent of HistoryDate.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' Date read for MaturityDate, with no null test. An empty cell throws.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Reads qFundCode. This is a different column, on a different table, from
                    ' BoAAAPHMTrnRow.qFundCode.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qFundCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' String read of qStockCode through this row's own cached table.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qStockCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' ParcelID is a String, so values compare as text: "10" sorts before "9".
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ParcelIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Decimal read. A Double cell such as 0.1 is converted by the Visual Basic
                    ' rules rather than kept as binary floating point.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    ' CostSC and CostFC are separate Decimal columns. This row does not convert
                    ' one into the other; any conversion rate comes from ExchgRate and is applied
                    ' by callers.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    ' Decimal read of CostFC. It throws on an empty cell.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    ' Decimal read of DevCostFC, independent of CostFC.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DevCostFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    ' Status is returned as stored, including any trailing spaces, since CType
                    ' does not trim.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StatusColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    ' BookValue and BookValue1Int are separate columns, and no relation between
                    ' them is computed here.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    ' Decimal read of BookValue1Int. Its name does not change its type, which is
                    ' Decimal, not Integer.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValue1IntColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    ' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue are four
                    ' independent Decimal columns read the same way.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    ' Decimal read of MarketValueFC. It throws on DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    ' Decimal read of RefMarketValueFC. It is separate from MarketValueFC.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    ' Decimal read of LastMarketValue, with no null test.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LastMarketValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' Double, unlike the Decimal amounts around it. Mixing them gives a Double:
                    ' 1.1 * 100D yields 110.00000000000001, so storing such a result in a Decimal
                    ' property needs an explicit conversion and may carry binary rounding.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExchgRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    ' Decimal read of UnrealisedGainsStock. It throws on an empty cell.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' DRGainsStock and CRGainsStock are Strings, not amounts. They are read
                    ' separately from the Decimal gain beside them.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsStockColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    ' String read of CRGainsStock, with no null test.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsStockColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    ' UnrealisedGainsExchg is a separate Decimal from UnrealisedGainsStock. No
                    ' total of the two is kept on the row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    ' String read of DRGainsExchg. It mirrors DRGainsStock for the exchange
                    ' columns.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    ' String read of CRGainsExchg. It throws on DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsExchgColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    ' Decimal read of ValGains. It is not computed from the gain columns above; it
                    ' is returned as stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValGainsColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' Double read of CheckValReturn. An empty cell throws InvalidCastException
                    ' instead of returning 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CheckValReturnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    ' Double read of Ratio. A stored Decimal such as 0.3D converts to the nearest
                    ' Double, so equality tests against other Doubles should allow a small
                    ' tolerance.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RatioColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
