Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' With Just My Code enabled, the debugger steps over members marked
            ''' DebuggerNonUserCode. An exception thrown inside one is reported at the caller's line
            ''' instead. Every property below follows the same read and write pattern; only the
            ''' column and the target type change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    ' Only InvalidCastException becomes a typing error. Other failures from the
                    ' row indexer pass through unchanged. Reading a deleted row's current value
                    ' raises DeletedRowInaccessibleException, and reading a row already removed
                    ' from its table raises RowNotInTableException.
                    Try 
                        ' An empty column holds DBNull.Value. VB's conversion from DBNull to
                        ' String raises InvalidCastException; it does not return Nothing or an
                        ' empty string. The same holds for Short, Date, Double and Decimal below.
                        ' Callers that accept empty values should test the row's IsNull with this
                        ' column before reading, and not rely on catching the exception.
                        Return CType(Me(Me.tablepLorvoVexSettTran.SettleGroupColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception, so the
                        ' failed conversion stays visible in the stack trace.
                        ' StrongTypingException derives from DataException, so a handler written
                        ' for DataException also catches this.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleGroup' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter goes through the DataRow indexer, so ColumnChanging and
                    ' ColumnChanged fire for every assignment. Outside an edit, an Unchanged row
                    ' becomes Modified. After BeginEdit the value sits in the proposed version
                    ' until EndEdit, and CancelEdit drops it. A value the column cannot convert
                    ' fails at this assignment, not later when the row is saved.
                    Me(Me.tablepLorvoVexSettTran.SettleGroupColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MasterBuyID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Try 
                        ' With Option Strict Off this CType is a runtime conversion. A stored
                        ' Short comes back as it is. A wider stored integer outside -32768 to
                        ' 32767, such as 40000, raises OverflowException, which the Catch below
                        ' does not turn into a typing error.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qTranMethodColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTranMethod' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' With Option Strict Off, an Integer handed to this Short property narrows
                    ' implicitly. A value such as 40000 therefore raises OverflowException at the
                    ' caller's assignment, before the row is touched.
                    Me(Me.tablepLorvoVexSettTran.qTranMethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qCDSAccColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCDSAcc' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qCDSAccColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        ' Reading a Date unboxes the stored DateTime as it is, including its Kind.
                        ' The cast never converts between local and UTC time, so two rows compared
                        ' here must have been stored in the same convention.
                        Return CType(Me(Me.tablepLorvoVexSettTran.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Date is a value type, so this setter can never store DBNull. Clearing the
                    ' column needs the row indexer with DBNull.Value. The same applies to every
                    ' Short, Double and Decimal property in this row.
                    Me(Me.tablepLorvoVexSettTran.TradeDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.ValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.PayDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.PayDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Try 
                        ' Double holds binary fractions, so prices and yields in this row are
                        ' approximate. For example, 0.1 + 0.2 evaluates to 0.30000000000000004 and
                        ' not 0.3. Comparisons between two such values need a tolerance rather
                        ' than an equality test.
                        Return CType(Me(Me.tablepLorvoVexSettTran.TranPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TranPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fTranRefPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    Try 
                        ' Each getter in this row has only two outcomes: the converted value or an
                        ' exception. None returns a default such as 0 or Nothing for an empty
                        ' column. A zero read back from a Decimal column was therefore always
                        ' stored as zero, not left empty.
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSProfitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSProfit' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSProfitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSSettledValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettCurrency' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentEntity' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.ContractNoteColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContractNote' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.ContractNoteColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateSF' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.TranYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TranYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' In VB, a Decimal times a Double evaluates as Double. UnitFaceValue *
                        ' TranPrice, for example 1000.10D * 99.5, loses Decimal exactness before
                        ' any result is stored back into a Decimal column.
                        Return CType(Me(Me.tablepLorvoVexSettTran.UnitFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.CummFVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CummFV' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.CummFVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.CostSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Decimal keeps exact base-10 digits, so 0.1D + 0.2D is exactly 0.3D. Under
                    ' Option Strict Off a Double can be assigned here without a cast. A Double
                    ' beyond about 7.9E28, or NaN, cannot become Decimal and raises
                    ' OverflowException at the assignment.
                    Me(Me.tablepLorvoVexSettTran.CostSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.CostFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.CostFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.CummCostColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CummCost' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.CummCostColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.SCGrossProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SCGrossProceed' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SCGrossProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.TranSCControlColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranSCControl' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TranSCControlColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCControl() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.AccSCControlColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccSCControl' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.AccSCControlColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.SCNetProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SCNetProceed' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SCNetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCNetProceed() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.AccSCNetProceedColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccSCNetProceed' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.AccSCNetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.TranProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranProceed' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TranProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccProceed() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.AccProceedColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccProceed' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.AccProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.TranBuyCapitalColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranBuyCapital' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccCapital() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.AccCapitalColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccCapital' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.AccCapitalColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
