' Gives typed access to rows of two DataTables inside a DataSet subclass, with a column-by-column
' member for each field. One row type offers null tests and null setters for its cost and check
' columns. The other row type caches its typed table in its constructor and exposes read/write
' properties for a long run of transaction columns. Every member finds its DataColumn through the
' row's cached table reference and then reads or writes through the base DataRow indexer. This
' leaves change tracking, type conversion and constraint checks to System.Data. Getters cast the
' stored Object to the declared type, so a DBNull value raises an exception instead of yielding a
' default.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BoHoldingCheckRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Marks the BFCost column as null by writing DBNull through the indexer that takes the
        ''' DataColumn object, so no lookup by column name is needed. The write is an ordinary
        ''' DataRow edit: column-changing events fire, and an Unchanged row becomes Modified. A
        ''' column whose AllowDBNull is False throws NoNullAllowedException, and a deleted row
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFCostNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so DataRow.IsNull on this
            ' column returns True after this line runs.
            Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the current value of CurCost is DBNull. Callers need this test before
        ''' casting the column's value to a value type, because that cast fails on DBNull instead of
        ''' producing zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurCostNull() As Boolean
            ' DataRow.IsNull reads the Current version of the row, so a value just written by
            ' SetCurCostNull is seen at once, even before AcceptChanges runs.
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurCostColumn)
        End Function
        
        ''' <summary>
        ''' Clears CurCost the only way a row can store a database null. After this, IsCurCostNull
        ''' returns True until a non-null value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurCostNull()
            ' Writing here raises the table's ColumnChanging and ColumnChanged events, so any
            ' handler that validates CurCost also runs for the null case.
            Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same null test as the other Is methods, applied to TranCost. For a row whose TranCost
        ''' was loaded as SQL NULL, it returns True, and a typed read of that column would fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranCostNull() As Boolean
            ' Uses the DataColumn overload of IsNull, which avoids the name lookup and works as
            ' long as the cached table reference points at the row's own table.
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranCostColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into TranCost. Like the other setters, this changes RowState and so counts
        ''' as a pending change to any adapter that later saves the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranCostNull()
            Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the Check column for DBNull. This is the guard to use before converting Check to a
        ''' typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCheckNull() As Boolean
            ' Reads through the same cached table reference as the other members, so every null
            ' test on this row depends on that field pointing at the row's table.
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.CheckColumn)
        End Function
        
        ''' <summary>
        ''' Sets Check to DBNull. If the column disallows nulls, the assignment throws, and the row
        ''' keeps its previous value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCheckNull()
            Me(Me.tablesp_BoHoldingCheck.CheckColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds a row bound to its table. Friend scope keeps outside assemblies from calling it.
        ''' The DataRowBuilder argument carries the owning table and record slot that the base
        ''' DataRow constructor needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only available after
            ' DataRow has attached itself to the builder's table.
            MyBase.New(rb)
            ' Caches the owning table as its typed class so every property below can reach its
            ' DataColumn fields without a cast. If the row belonged to some other table type, this
            ' CType would throw InvalidCastException, and no row would be built.
            Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn = CType(Me.Table,pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads or writes qEventTrxID as a String. Like every property below, it reads the Current
        ''' version of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' With Option Strict Off, this CType goes through the Visual Basic runtime
                ' conversion. A DBNull value therefore raises InvalidCastException here, unlike
                ' TradeDate, which reports a StrongTypingException.
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn),String)
            End Get
            Set
                ' The DataRow indexer converts the assigned value to the column's DataType and
                ' raises column-change events. A value that cannot be converted raises
                ' ArgumentException, and the old value stays.
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' Same String cast as above. An empty string and DBNull are different here: an
                ' empty string reads back as an empty string, while DBNull throws.
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remarks is read and written like the key columns above. The getter has no null handling,
        ''' so callers must be sure the row holds a value before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleID and SettleGroup below are plain String columns. Nothing in this row links them,
        ''' so keeping the two consistent is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode, qCDSAcc and the other q-prefixed String properties share one pattern: a
        ''' direct cast on read and a direct indexer write on set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads TradeDate as a Date. This is the only getter in this class that turns a failed
        ''' cast into a StrongTypingException naming the column and table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' The Try covers only the cast, because the indexer read itself cannot fail with
                ' InvalidCastException. Other failures, such as reading a deleted row, pass
                ' through unchanged.
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' For example, a row loaded with TradeDate as SQL NULL holds DBNull.
                    ' CType(DBNull, Date) throws InvalidCastException, and the caller then sees
                    ' this StrongTypingException with the original exception as its
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pv_LorvoVexPositionTrnSelectUnSettleTrn' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Date is a value type, so this setter cannot express a null. Assigning Nothing
                ' stores Date's default value, midnight of 1 January 0001, not DBNull.
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                ' ValueDate has no Try, so a DBNull value surfaces as a raw InvalidCastException
                ' instead of the StrongTypingException that TradeDate raises.
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                ' PayDate, MaturityDate, AccDate and RevDate follow the same unwrapped Date cast.
                ' Code that catches StrongTypingException to detect null dates will not catch
                ' failures from these properties.
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                ' RevDate is read like the other dates. A row with no reversal stored as DBNull
                ' throws on this line instead of returning a default date.
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranPrice is a Double, so it holds binary floating-point values. For example, 0.1 + 0.2
        ''' computed in Double gives 0.30000000000000004, so compare prices with a tolerance instead
        ''' of using =.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                ' Under Option Strict Off, this CType uses the Visual Basic runtime conversion. If
                ' the column stored a String such as "1.5", it would be parsed using the current
                ' culture instead of failing at compile time.
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettCurrency is a String. Nothing in this row checks that it agrees with the exchange
        ''' rate or with the amount columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ContractNoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRateSF is also a Double. Multiplying it by a Decimal amount needs an explicit
        ''' conversion, because Visual Basic will not mix Double and Decimal in one arithmetic
        ''' expression without widening to Double and losing Decimal precision.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranYTM is stored as a Double, like the price and the rate. Those three are the only
        ''' Double properties in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue and the amount properties that follow are Decimal, which keeps base-10
        ''' fractions exact. For example, 0.1 + 0.2 in Decimal is exactly 0.3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CummFV is read and written as given. The row does not recompute it from UnitFaceValue or
        ''' any other column, so any running total must be kept up to date by the code that sets it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummFVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate Decimal columns. Converting between them, for instance
        ''' through ExchgRateSF, is left to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CummCost, like CummFV, is a stored value with no logic in this row that links it to
        ''' CostSC or CostFC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCGrossProceed and SCNetProceed are independent Decimal columns. Any rule that the net
        ''' amount equals the gross amount less charges is not enforced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCGrossProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranSCControl is a Decimal amount. The String property AccSCControl that follows shares
        ''' its suffix but is set separately, so updating one does not touch the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranSCControlColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranSCControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccSCControl and the other Acc-prefixed String properties each sit beside a Decimal
        ''' amount column with the same suffix. In this class the pairing exists only in the naming.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCControlColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCNetProceed follows the plain Decimal pattern. A DBNull value throws
        ''' InvalidCastException when read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCNetProceedColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranProceed and AccProceed form another amount-and-string pair. Each setter raises its
        ''' own column-change events, so a handler sees two separate changes when both are assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccProceedColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranBuyCapital is a Decimal amount, paired by suffix with AccCapital below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccCapitalColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranIncome, TranGains, TranAmortAccre, TranExpenses and TranFXGnL all use the same
        ''' Decimal cast and indexer write. None of them sums or checks the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccTIColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccTIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranGains holds a Decimal that may be positive or negative. The property places no sign
        ''' or range limit on it, so only column constraints outside this row can reject a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranExpenses is read and written like the other Tran amounts. A DBNull expense raises
        ''' InvalidCastException on read instead of returning zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccExpensesColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccExpensesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranFXGnL is the last Decimal amount in this row. Its Set stores the value as given,
        ''' without rounding to any number of decimal places.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranFXGnLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccFXGnL completes the final pair. Like every String getter here, it throws on DBNull,
        ''' so code that reads a row from a partial query must know this column was filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccFXGnLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
