' Typed accessors give callers Decimal, String, Short, Integer, Double and Date views of the cells
' in SELDALIX_GenerateEODTransaction and SELDALIX_GenerateEODHoldingPosition rows instead of raw
' Object values. Every property reads and writes through the DataRow indexer, keyed by a
' DataColumn taken from the row's cached typed-table field, so that field must be set before any
' accessor runs; for the holding-position row, the constructor sets it. Getters convert with
' CType, so a DBNull cell fails on read: most let the InvalidCastException escape, while branch,
' FundCurrency, StockCurrency and DenomPrice wrap it in StrongTypingException. Is...Null and
' Set...Null pairs test or clear nullable cells without tripping that cast, and Option Strict Off
' lets the casts and setter assignments convert at run time rather than being checked when
' compiling.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor, so a failed read
            ''' shows up at the caller's line. Each accessor indexes by the DataColumn object held
            ''' on the typed table field rather than by name, so a lookup does not depend on column
            ''' order or on matching a name at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransactionLevy() As Decimal
                Get
                    ' If the cell holds DBNull, CType raises a plain InvalidCastException from
                    ' this line. Unlike branch further down, nothing here turns it into a
                    ' StrongTypingException, so a caller should test Me.IsNull with the same
                    ' column before reading.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn),Decimal)
                End Get
                Set
                    ' The indexer setter, not this property, checks that the value fits the
                    ' column's type and constraints. It also raises the table's ColumnChanging and
                    ' ColumnChanged events and records the change in the row's versions for a
                    ' later update.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Uses the same read and write path as TransactionLevy. Decimal keeps values such as
            ''' 0.10 exact, so sums of several charge columns do not pick up binary rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevCharge() As Decimal
                Get
                    ' The Decimal cast here is unguarded. A zero charge must be stored as 0D,
                    ' because a cell left as DBNull makes this read throw instead of returning
                    ' zero.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CustodianFeeCC and CustodianFeeFC are two independent cells. Neither accessor reads
            ''' or writes the other, so code that keeps them in step must set both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeCC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    ' CType to String does not turn DBNull into Nothing. A DBNull CustodianCode
                    ' throws here, so a caller that wants a default value must check the cell
                    ' first.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn),String)
                End Get
                Set
                    ' The string is stored exactly as passed, with no trimming or case change. Any
                    ' MaxLength limit on the column is enforced by the DataRow, which throws an
                    ' ArgumentException from this assignment when the text is too long.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustCurrency() As String
                Get
                    ' CustCurrency is a separate column from FundCurrency and StockCurrency below.
                    ' Unlike those two getters, this one has no StrongTypingException wrapper.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    ' With Option Strict Off, CType uses run-time conversion. A boxed Int16
                    ' returns directly and a boxed Int32 such as 1 converts to 1, but a stored
                    ' 40000 is outside Short's -32768 to 32767 range and throws OverflowException.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn),Short)
                End Get
                Set
                    ' When a caller assigns an Integer variable, it is narrowed to Short
                    ' implicitly at the call site because Option Strict is Off. The same 40000
                    ' would throw OverflowException there, before this setter runs.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    ' ReversalFlag follows the SettFlag rules: Short range, and a plain
                    ' InvalidCastException on DBNull.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    ' TrialBalanceRef is read and written as text, and no format check happens in
                    ' either accessor.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' qMasterID and qEvtDeclareID are plain String cells. Only the cell value is
                    ' read or written, and no lookup or validation of the ID happens in these
                    ' accessors.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Date is a value type, so a DBNull PurchaseDate cannot come back as an empty
                    ' date. The conversion raises InvalidCastException instead of returning
                    ' Date.MinValue.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn),Date)
                End Get
                Set
                    ' The assigned Date keeps its time of day and nothing here truncates it, so
                    ' comparisons against ProcessDate or CapProcDate see any stored time component
                    ' too.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    ' CapProcDate, ProcessDate, LCD and NCD use the same Date path: a stored value
                    ' comes back unchanged, and DBNull throws.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    ' ProcessDate is returned as stored. The getter neither compares it with
                    ' PurchaseDate or CapProcDate nor enforces any order between them.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    ' CrossTrade and ContraTrade are Short like SettFlag, so the same narrowing
                    ' and overflow rules apply to their reads and writes.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' ParcelID and SellParcelID are separate String cells, and setting one leaves
                    ' the other untouched.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    ' This flag is Integer while SettFlag, ReversalFlag and RecalcTran are Short,
                    ' so copying this value into one of those narrows it. A value of 70000 fits
                    ' here but overflows there.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    ' ShortSellStatus is Integer. The getter returns whatever Int32 is stored and
                    ' checks no range of allowed codes.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    ' CshTrnAccruedValuation is typed Integer, so any fractional value reaching
                    ' CType would be rounded to even under Option Strict Off rather than kept. For
                    ' example, 2.5 becomes 2 and 3.5 becomes 4.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelAveFlag() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ZeroRatePriceOK() As String
                Get
                    ' ZeroRatePriceOK is held as String, not Boolean. This getter does no parsing,
                    ' so any test of its value is a text comparison made by the caller.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    ' ValMethod is plain text. The getter does not map it to an enum or check it
                    ' against allowed values.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecalcTran() As Short
                Get
                    ' RecalcTran is Short and follows the same range and DBNull rules as SettFlag.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate() As Double
                Get
                    ' Rates such as UPFrCharRate and BaseCommRate are Double while the amounts are
                    ' Decimal. In Visual Basic, Decimal times Double yields Double, so 1000D *
                    ' 0.025 gives 25 as a Double. Storing that result into a Decimal amount such
                    ' as UPFrCharAmt narrows it back implicitly under Option Strict Off.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharAmt() As Decimal
                Get
                    ' UPFrCharAmt and CpgUpFrAmt are independent Decimal cells, and neither
                    ' accessor derives its value from UPFrCharRate.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommRateColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    ' CpgCommAmt is Decimal like BaseCommAmt. The setter stores the value without
                    ' rounding it to any number of decimal places.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    ' ServiceFee is a Decimal cell read and written like the other charge amounts,
                    ' with no sign check, so a negative value is stored as given.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HWM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.HWMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.HWMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    ' qAgentCode is text only, and nothing here looks the code up or validates its
                    ' format.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalComm() As Decimal
                Get
                    ' TotalComm's getter reads only its own cell and adds nothing from BaseCommAmt
                    ' or CpgCommAmt. A value stored here is therefore returned unchanged even if
                    ' those two change afterwards.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInDate() As Date
                Get
                    ' DealerKeyInDate/DealerKeyInBy and KeyInDate/KeyInBy are two independent
                    ' date-and-user pairs. Writing one pair does not touch the other, and none of
                    ' these setters fills in the current time or user.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    ' Only InvalidCastException, which CType raises for a DBNull cell, is caught
                    ' here. Other failures, such as an ArgumentException for a column that is not
                    ' in this row's table, pass through unchanged.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException names the column and table in its message and
                        ' keeps the cast error as InnerException, so callers can catch one type
                        ' for every guarded column. For example, after SetbranchNull, IsbranchNull
                        ' returns True and a read of branch ends here.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODTransaction' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter needs no Try because assigning a String cannot hit the DBNull
                    ' cast. To empty the cell, callers use SetbranchNull rather than this
                    ' String-typed property.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    ' This is the same guarded read as branch. The two string literals below join
                    ' into one message, so splitting it across lines does not change the text a
                    ' caller sees.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODTransaction' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' FundCurrency and StockCurrency are separate nullable cells. Code that
                        ' compares or converts between them must check IsFundCurrencyNull and
                        ' IsStockCurrencyNull before reading either.
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODTransaction' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DenomPrice() As Double
                Get
                    Try 
                        ' A DBNull DenomPrice throws, but a stored 0.0 reads back as 0.0. An empty
                        ' price and a zero price can therefore only be told apart through
                        ' IsDenomPriceNull.
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODTransaction' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Double replaces a DBNull cell. After that, IsDenomPriceNull
                    ' returns False and the getter above stops throwing.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRemarksNull() As Boolean
                ' DataRow.IsNull reads the cell without any cast, so this test never throws for
                ' DBNull and is the check to make before reading Remarks.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRemarksNull()
                ' Convert.DBNull is the same object as DBNull.Value. Storing it goes through the
                ' indexer like any other value, so column events fire and a column with
                ' AllowDBNull set to False can raise NoNullAllowedException.
                Me(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                ' Guards StockName the same way IsRemarksNull guards Remarks.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Call this before reading branch: True here means the branch getter would throw
                ' StrongTypingException for the same cell.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.branchColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                ' After this call, IsbranchNull returns True. A later assignment to branch clears
                ' the null state again.
                Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                ' True here means the FundCurrency getter would throw StrongTypingException for
                ' this cell.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                ' Clears FundCurrency the same way SetbranchNull clears branch, and the
                ' FundCurrency getter throws until a string is assigned again.
                Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' True here means the StockCurrency getter would throw StrongTypingException.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDenomPriceNull() As Boolean
                ' Check this before reading DenomPrice. It returns False for any stored Double,
                ' including 0.0 and NaN.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDenomPriceNull()
                ' Leaves the cell as DBNull, so the DenomPrice getter throws until a Double is
                ' assigned again.
                Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, which only a DataTable
            ''' supplies. Rows of this type are therefore obtained from the owning table's NewRow
            ''' rather than built directly by other assemblies.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table, which is what makes Me.Table
                ' valid on the next line.
                MyBase.New(rb)
                ' Caching the typed table lets every accessor reach column objects such as
                ' HistoryDateColumn without recasting Table on each call. This CType throws
                ' InvalidCastException if the row's table is not a
                ' SELDALIX_GenerateEODHoldingPositionDataTable.
                Me.tableSELDALIX_GenerateEODHoldingPosition = CType(Me.Table,SELDALIX_GenerateEODHoldingPositionDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads through the field set by the constructor above, so it works for any row
            ''' created through that constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' There is no Try here, so a DBNull HistoryDate surfaces as a plain
                    ' InvalidCastException from the Date conversion.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn),Date)
                End Get
                Set
                    ' The value is stored with its full time of day, just like the transaction
                    ' row's Date setters.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
