' Presents one record of the SELDALIX_GenerateEODTransaction table, nested inside the DsProGenBo
' data set, as typed properties over the untyped DataRow indexer. Every getter reads its column
' through the table reference the row holds, then converts the boxed Object with CType to String,
' Double, Decimal, Short, Integer or Date. Every setter writes the value straight back through the
' same indexer, so change tracking, row versions and the ColumnChanging and ColumnChanged events
' all come from DataRow itself. The accessors keep no state of their own beyond the row's stored
' values and need no particular call order. Only StockName turns a failed cast into a
' StrongTypingException; in the other getters a cast failure propagates as is.
Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' PaymentEntity is read as a String with no DBNull guard. If the stored value is
            ''' DBNull, CType raises a plain InvalidCastException, the same exception StockName
            ''' catches below. Callers reading a row that may have this column empty should
            ''' therefore test it with the row's IsNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    ' Indexing by the DataColumn object instead of by its name skips a name
                    ' lookup. With no version argument, the indexer returns the Proposed value
                    ' while an edit opened with BeginEdit is in progress, and the Current value
                    ' otherwise. On a Deleted row it throws DeletedRowInaccessibleException.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn), String)
                End Get
                Set
                    ' The write goes through the DataRow indexer. The indexer converts the value
                    ' to the column's DataType and fires ColumnChanging and ColumnChanged on the
                    ' table. Outside an edit it moves an Unchanged row to Modified; inside an edit
                    ' the value waits in the Proposed version until EndEdit. A read-only column
                    ' throws ReadOnlyException here.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other String properties, qStockCode hands back the stored string reference
            ''' as it is. No trimming, case folding or length check happens in the accessor, so any
            ''' padding saved in the column reaches the caller unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName is the one accessor that guards its cast. If the value is DBNull, CType
            ''' throws InvalidCastException, which is rethrown as a StrongTypingException that names
            ''' the column and the table. The original exception is kept as the inner exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' Only InvalidCastException is caught. Anything else the indexer raises, such
                    ' as DeletedRowInaccessibleException for a deleted row, leaves this getter
                    ' unchanged and uncaught.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn), String)
                    Catch e As System.InvalidCastException
                        ' The message literal is split with an ampersand and a line continuation
                        ' only to wrap the source line; joined, it reads as one sentence saying
                        ' the value is DBNull.
                        Throw New System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODTransaction' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Because value is typed String, this setter can never store DBNull.Value.
                    ' Putting the column back to DBNull requires the untyped row indexer with
                    ' DBNull.Value.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ContractNote has no Try block. Unlike StockName, a DBNull here escapes as the raw
            ''' InvalidCastException, whose message does not name the column, so the stack trace is
            ''' the only pointer back to this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRateSF is one of four Double columns, so it holds a binary floating-point
            ''' value. For example, 0.1 + 0.2 stored here reads back as 0.30000000000000004, not
            ''' 0.3, so comparisons against it should allow a tolerance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' CType on a boxed Double unboxes it. A DBNull cannot become a Double, which
                    ' has no empty state to return, so it throws InvalidCastException.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn), Double)
                End Get
                Set
                    ' The setter itself adds no range check. A NaN or infinity produced upstream
                    ' is passed on to the indexer as it is.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranYTM, SellYTM and AmortYTM are separate Double columns. Writing one never updates
            ''' the others, and nothing in these accessors keeps them consistent with each other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn), Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SellYTM reads and writes like TranYTM. A Decimal argument assigned to it is widened
            ''' to Double before the indexer sees it, which can drop digits beyond roughly 15 to 17
            ''' significant places.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn), Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortYTM has no DBNull guard either. Reading it from a row where the column is empty
            ''' throws InvalidCastException instead of returning 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn), Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue opens the run of Decimal columns. Decimal is base ten with 28 to 29
            ''' significant digits, so 0.1 + 0.2 stored here reads back as exactly 0.3, unlike the
            ''' Double columns above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' CType unboxes the stored Decimal. A DBNull here throws InvalidCastException,
                    ' because Decimal is a value type with no empty state.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CummFV is stored exactly as given. The row does not add UnitFaceValue or any other
            ''' column into it, so whatever value it should hold has to be computed by the code that
            ''' assigns it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Being a Decimal, BaseMasterUnits keeps a fractional count such as 1500.25 exactly.
            ''' An Integer count like 1500 widens to 1500D with no loss.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are independent Decimal columns. Setting CostSC to 1000 leaves
            ''' CostFC untouched, and these accessors apply no rate from ExchgRateSF.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Assigning a Double to CostFC narrows it to Decimal at the call site. Under Option
            ''' Strict Off, a value beyond Decimal's limit of about 7.9E+28 throws OverflowException
            ''' before this setter runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CummCost, like CummFV, is a plain stored Decimal. The getter returns the last
            ''' written or loaded value and never recalculates it from CostSC or CostFC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SCGrossProceed is held separately from SCTranNetProceed, SCNetInvAmt and
            ''' SCNetProceed. Any relation among these amounts exists only in the code that writes
            ''' them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal arithmetic on values read from SCTranNetProceed keeps base-ten amounts
            ''' exact: for example, 100.10 minus 0.05 gives exactly 100.05.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SCNetInvAmt has no DBNull guard. In a loop over many rows, one row with this column
            ''' empty stops the loop with InvalidCastException unless the column is tested before it
            ''' is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranSCControl is read and written as a Decimal like its neighbours. The value is
            ''' returned unchanged, with no check against the other amount columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Writing SCNetProceed raises change events for this column only. A handler watching
            ''' SCGrossProceed does not fire when this property is set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranProceed returns the Decimal exactly as stored. Scale is kept as well, so a value
            ''' written as 10.50 reads back as 10.50 rather than 10.5.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranBuyCapital is a signed Decimal, so a negative amount such as -500 is stored and
            ''' returned with its sign; the accessor does not take an absolute value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranIncome through TranFXGnL form a block of Decimal columns with identical
            ''' accessors. Each one holds a signed value, so a loss such as -250.75 is stored and
            ''' read back with its sign intact.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranGains is not computed from the proceeds or cost columns here; the getter only
            ''' unboxes whatever was last written or loaded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranAmortAccre keeps its own stored Decimal, separate from the AmortYTM Double, and
            ''' neither accessor touches the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPreAcq follows the same read and write path. A DBNull in it surfaces as
            ''' InvalidCastException on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranExpenses is not linked to the fee columns below. Changing BrokerageFee or
            ''' StampDuty does not alter this value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranFXGnL stores a Decimal result as given. No exchange rate is applied inside the
            ''' accessor, even though the Double rate column ExchgRateSF sits on the same row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarriedDeal is a String column, not a Boolean, so callers compare its text. CType
            ''' passes the stored string through with whatever case or spacing it was saved with.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BrokerageFee starts a run of fee and tax Decimals that runs through GSTRevCharge.
            ''' Writing any of them changes only its own column and raises only that column's change
            ''' events; no total is recomputed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Fees summed from these properties stay exact in Decimal: for example, 12.50 + 3.25 +
            ''' 0.10 equals 15.85 with no binary rounding residue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StampDuty uses the same unguarded cast, so a row loaded without it throws
            ''' InvalidCastException when this getter runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OtherFee is a separate column of its own. It is not filled from the difference
            ''' between any total and the other fees.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VAT and VATF are two distinct Decimal columns. The accessors never derive one from
            ''' the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VAT() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VATF is written through the indexer as a boxed Decimal, so the column's DataType
            ''' decides how it is stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VATF() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SalesTax accepts any Decimal, including zero and negative values; this property
            ''' enforces no range.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesTax() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TransactionLevy is read with CType and returned unchanged, with no rounding to a
            ''' currency precision.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransactionLevy() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GSTRevCharge closes the fee and tax block. Like the others, it has no DBNull guard
            ''' on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevCharge() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CustodianFeeCC and CustodianFeeFC hold two separate amounts. Setting one does not
            ''' convert or copy into the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeCC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CustodianFeeFC is unboxed as Decimal. A DBNull here raises InvalidCastException,
            ''' which does not name the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn), Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CustodianCode is returned as the stored string. Comparisons with it are
            ''' case-sensitive under ordinary String equality unless the caller chooses otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CustCurrency is plain text. The accessor does not check it against CustodianCode or
            ''' any currency list.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustCurrency() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettFlag is a Short, with a range of -32768 to 32767. An Integer such as 40000
            ''' assigned to it fails to compile under Option Strict On, and throws OverflowException
            ''' at the call site under Option Strict Off.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    ' CType unboxes the stored Short. No default such as 0 is substituted for an
                    ' empty flag; a DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn), Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ReversalFlag shares SettFlag's Short type and accepts any Short. Limiting it to
            ''' particular values is left to callers or to constraints on the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn), Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TrialBalanceRef is read and written as an opaque String. The accessor does not parse
            ''' or validate its format.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID is returned as a String even if its text looks numeric, so ordering by it
            ''' is textual: "10" sorts before "9".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEvtDeclareID is handled like qMasterID, a String passed through the indexer with no
            ''' conversion beyond CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseDate is a VB Date, that is, a System.DateTime, so it carries a time of day
            ''' as well. A value saved with a nonzero time does not equal a date-only value under =;
            ''' comparing on .Date avoids that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn), Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CapProcDate is stored and returned as the DateTime given. The setter neither
            ''' truncates the time part nor converts between local time and UTC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn), Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ProcessDate follows the same path as the other Date columns. A DBNull here cannot
            ''' become a Date and throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn), Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CrossTrade and ContraTrade are Short columns like SettFlag, so the same -32768 to
            ''' 32767 range and narrowing rules apply when callers assign wider integers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn), Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ContraTrade is independent of CrossTrade. Setting one does not clear or update the
            ''' other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn), Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are Date columns read and written like PurchaseDate. Assigning Nothing
            ''' to them stores DateTime.MinValue, the default Date, not DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn), Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD has no guard on read, so an empty value throws InvalidCastException instead of
            ''' returning DateTime.MinValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn), Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID and SellParcelID are separate String columns. The accessors do not match
            ''' one against the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SellParcelID is stored as given, and assigning it does not touch ParcelID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshRollOverFlag is an Integer, unlike the Short flags SettFlag and ReversalFlag, so
            ''' values up to 2,147,483,647 fit. Copying it into a Short flag needs an explicit
            ''' narrowing, which overflows above 32767.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn), Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortSellStatus is an Integer with no restriction on its values in this accessor.
            ''' Any Integer the caller passes reaches the indexer unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn), Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qInvType is a String passed through as stored, with no mapping to any fixed set of
            ''' values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn), String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshTrnAccruedValuation is typed Integer, so only whole numbers fit. Under Option
            ''' Strict Off, a Decimal such as 12.5 assigned to it is rounded to the nearest even
            ''' whole number, 12, before it is stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn), Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
