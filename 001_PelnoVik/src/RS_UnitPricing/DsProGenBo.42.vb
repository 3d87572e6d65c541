' Gives typed access to the cells of one row of the pLorvoVexSettTran table inside the DsProGenBo
' data set, exposing each loosely typed DataRow cell as a Double, Decimal or String property.
' Every property works the same way. The getter finds the cell through a column object held by the
' owning table field, converts it with CType, and rethrows a failed cast as a
' StrongTypingException. The setter writes the value back through the DataRow indexer. The only
' state the properties share is that table field, which must refer to the row's table before any
' property is used. Option Strict Off lets implicit narrowing conversions compile in this file.
Option Strict Off
Option Explicit On

Namespace RS_UnitPricing
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettTranRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, whose column objects index every get and set below. Each accessor
        ''' dereferences this field first, so a row whose field is Nothing fails on first access
        ''' with NullReferenceException and never reaches the StrongTypingException path.
        ''' </summary>
        Private tablepLorvoVexSettTran As pLorvoVexSettTranDataTable
        
        ''' <summary>
        ''' TranYTM is the only Double property in this row; every other numeric property is
        ''' Decimal. Values read here carry binary floating-point rounding, so 0.1 comes back as the
        ''' nearest Double rather than exactly one tenth. DebuggerNonUserCode makes the debugger
        ''' step over these accessors when Just My Code is enabled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                ' Only InvalidCastException is caught. Anything else the indexer throws passes to
                ' the caller unchanged, such as DeletedRowInaccessibleException when reading a
                ' deleted row.
                Try 
                    ' The indexer, given only a column, returns the row's Default version. That is
                    ' the proposed value while an edit opened by BeginEdit is pending, and the
                    ' current value otherwise. A cell holding 0.0425 returns 0.0425. A cell
                    ' holding DBNull.Value makes CType throw InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as InnerException, so its details
                    ' survive the rethrow. The message names both the column and the table, so the
                    ' empty field can be identified from the message alone.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and lets the DataColumn convert or reject the value. A value the column
                ' cannot hold, or a write to a read-only column, throws here at assignment time.
                Me(Me.tablepLorvoVexSettTran.TranYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is Decimal, so a face value such as 100.00 is stored and returned exactly,
        ''' with its scale kept, unlike the binary Double used by TranYTM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    ' The getter has no null path: it either returns a Decimal or throws. To read
                    ' a cell that may be empty without catching, call IsNull on this row with the
                    ' table's UnitFaceValueColumn first.
                    Return CType(Me(Me.tablepLorvoVexSettTran.UnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Decimal is a value type, so this setter can never store DBNull. Clearing the
                ' cell needs a direct indexer write of DBNull.Value.
                Me(Me.tablepLorvoVexSettTran.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No arithmetic in this class links CummFV to UnitFaceValue or to other rows. The getter
        ''' returns whatever was last written, so any running total is kept only by the code that
        ''' sets it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Try 
                    ' A stored 2500.75 comes back as 2500.75. A stored DBNull.Value ends in a
                    ' StrongTypingException whose message names 'CummFV', which is how a caller
                    ' tells which of the many Decimal columns was empty.
                    Return CType(Me(Me.tablepLorvoVexSettTran.CummFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummFV' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CummFVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate columns with no conversion between them here. Setting one
        ''' leaves the other unchanged, so a caller that expects both to agree must write both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CostSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The rethrow changes the exception type callers see. A Catch for
                    ' InvalidCastException around this property will not fire, because
                    ' StrongTypingException is what escapes.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This accessor is keyed on CostFCColumn rather than CostSCColumn. When copying one of
        ''' these accessors for another column, change the getter's column, the message text and the
        ''' setter's column together, or reads and writes will hit different cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CostFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment happens even when the new value equals the old one. The DataRow
                ' still raises its column-change events, and a row in the Unchanged state becomes
                ' Modified.
                Me(Me.tablepLorvoVexSettTran.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This class never sums CostSC or CostFC into CummCost; the value is only what was last
        ''' written to the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Try 
                    ' A boxed Decimal cell converts directly. A stored 1500.25 returns 1500.25
                    ' with no rounding.
                    Return CType(Me(Me.tablepLorvoVexSettTran.CummCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCost' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CummCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCGrossProceed and SCNetProceed are independent cells. Nothing here derives net from
        ''' gross minus the fee columns further down, so changing a fee moves neither proceeds
        ''' figure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        ''' <summary>
        ''' This starts a run of pairs, each a Decimal amount property followed by a String
        ''' property, repeated down to TranFXGnL and AccFXGnL. Each property in a pair has its own
        ''' column, and writing one never touches the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        ''' <summary>
        ''' A String property still throws on an empty cell. CType of DBNull.Value to String raises
        ''' InvalidCastException, so an empty cell surfaces as StrongTypingException, not as
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccSCControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccSCControl' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' The text is written exactly as given, with no trimming or length check here. If
                ' the column has a MaxLength, the DataColumn rejects a longer string at assignment
                ' with an exception.
                Me(Me.tablepLorvoVexSettTran.AccSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Try 
                    ' The proceeds amount read here is whatever was stored; the fee columns below
                    ' are not subtracted from it.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Try 
                    ' Reading AccSCNetProceed is independent of SCNetProceed. An amount can be
                    ' present while this cell is DBNull, in which case only this getter throws.
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccSCNetProceedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccSCNetProceed' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranProceed has the same shape as the SC proceeds columns but is a separate cell;
        ''' changing SCNetProceed does not change it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Try 
                    ' A cell holding 98765.4321 returns 98765.4321. Decimal keeps all four places,
                    ' whereas a Double could not represent that value exactly.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                Try 
                    ' An empty AccProceed cell raises StrongTypingException even if TranProceed
                    ' holds a value, so reading the pair needs both cells filled or both IsNull
                    ' checks.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Try 
                    ' The amount is returned with its stored sign; nothing here checks that it is
                    ' positive.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Try 
                    ' The String property following TranBuyCapital is AccCapital. Code that walks
                    ' these pairs by name needs to know this member's name does not repeat the
                    ' amount's name.
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccCapitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccCapital' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Try 
                    ' A cell holding 0 returns 0, not an exception. Only DBNull triggers the
                    ' StrongTypingException path, so a zero income and a missing income are
                    ' different cases.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranIncomeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranIncome' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Try 
                    ' The string is returned as stored and is not parsed or validated here.
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccTIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccTI' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Try 
                    ' Gains and losses share one signed column. A stored -120.50 returns -120.50,
                    ' with no clamping or splitting into separate gain and loss values.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranGains' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Try 
                    ' As with every String getter in this row, an empty cell throws rather than
                    ' returning Nothing.
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccGain' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Try 
                    ' The stored sign is returned unchanged; this class does not decide whether
                    ' the figure is an amortisation or an accretion.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranAmortAccreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranAmortAccre' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Try 
                    ' Writes to this cell go through the same column-change events as the amount
                    ' columns, so handlers on the table see account changes too.
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccAmortAccre' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Try 
                    ' A stored 0.00 returns 0.00 with its scale of two kept.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranPreAcqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPreAcq' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccPreAcq() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccPreAcqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccPreAcq' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Try 
                    ' This is a single stored figure. The individual fee properties below are not
                    ' totalled into it by this class.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranExpenses' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Try 
                    ' An empty cell here raises StrongTypingException naming 'AccExpenses',
                    ' independent of whether TranExpenses is filled.
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccExpenses' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Try 
                    ' A foreign-exchange loss stored as -35.10 comes back as -35.10; gains and
                    ' losses are not separated here.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranFXGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranFXGnL' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Try 
                    ' This is the last String property of the amount-and-string pairs. The
                    ' properties from MarriedDeal on are no longer arranged in that pattern.
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccFXGnLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccFXGnL' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccFXGnLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although it sits among the money columns, MarriedDeal is a String. The getter does no
        ''' parsing, so the stored text is returned as is, and an empty cell throws like the other
        ''' strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.MarriedDealColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarriedDeal' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.MarriedDealColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT and GSTRevCharge are six separate
        ''' Decimal cells. No total across them is kept or computed in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.BrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFee' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Try 
                    ' A DBNull fee cell throws rather than reading as zero. A caller summing fees
                    ' must check each cell with IsNull, or one missing fee aborts the whole sum.
                    Return CType(Me(Me.tablepLorvoVexSettTran.ClearingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClearingFee' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Try 
                    ' A stored 12.345 returns 12.345. Decimal keeps the third place, and no
                    ' rounding to currency precision happens here.
                    Return CType(Me(Me.tablepLorvoVexSettTran.StampDutyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StampDuty' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.OtherFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherFee' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.OtherFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VAT is stored, not calculated. Setting BrokerageFee to 100 leaves VAT at whatever value
        ''' it already held.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.VATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.VATColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like VAT, this value is independent of the fee columns, and the getter returns it
        ''' exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.GSTRevChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRevCharge' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.GSTRevChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianFeeCC and CustodianFeeFC are separate cells with no conversion between them.
        ''' Updating one leaves the other unchanged, as with CostSC and CostFC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustodianFeeCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeCC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Try 
                    ' Reading this cell does not depend on CustodianFeeCC. Either cell can be
                    ' DBNull independently, and only the getter for the empty cell throws.
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustodianFeeFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeFC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianCode is a String on its own, not paired with an amount. An empty cell raises
        ''' StrongTypingException naming 'CustodianCode'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustodianCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' The last setter in this row follows the same indexer path as every other. Column
                ' constraints and change events apply, and an Unchanged row becomes Modified after
                ' the write.
                Me(Me.tablepLorvoVexSettTran.CustodianCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
