' Typed row accessors for two tables of the DsProCshFo DataSet: TmpCYDATRAWithdrawalProcess, whose
' rows hold dates, fund and currency codes, gross and net amounts, fee and tax figures, rates and
' user stamps, and BreachDT, whose rows hold limit, total and breach flags. Each property reads by
' indexing the row with its table's DataColumn object and converting the stored Object with CType,
' and writes by assigning back through the same indexer, so the DataTable holds the data and
' enforces column types. The two classes differ on empty cells: withdrawal getters let the raw
' InvalidCastException escape, while BreachDT getters rethrow it as StrongTypingException and
' offer null helpers for two columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CapitalService

Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpCYDATRAWithdrawalProcessRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the cell through the column object cached on the row's table rather than by name
        ''' or ordinal, so the lookup needs no string match; the stored Object is converted on every
        ''' read and nothing is cached on the row itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                ' This getter has no handler, so a DBNull cell makes CType to Date raise
                ' InvalidCastException straight to the caller; test with the row's
                ' IsNull("ProcessDate") first when the cell may be empty.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessDateColumn),Date)
            End Get
            Set
                ' Assigning through the indexer hands the value to the DataColumn, which converts
                ' it to the column's type or rejects it with an exception; the table's
                ' ColumnChanging and ColumnChanged events fire, and an attached Unchanged row is
                ' marked Modified.
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GenFeeDate uses the same read and write path as ProcessDate; the two are independent
        ''' cells and nothing here keeps them in any order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenFeeDate() As Date
            Get
                ' A cell cleared to DBNull fails here with InvalidCastException rather than
                ' reading as Date.MinValue or Nothing.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GenFeeDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GenFeeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String values are returned exactly as stored, with no trimming or case change, so
        ''' comparisons against them must match the stored form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' DBNull does not convert to Nothing: CType from DBNull to String throws
                ' InvalidCastException, so an empty fund code cell must be tested before reading.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.qFundCodeColumn),String)
            End Get
            Set
                ' The typed setter only takes a String; to empty the cell, assign DBNull.Value
                ' through the row indexer by column name.
                Me(Me.tableTmpCYDATRAWithdrawalProcess.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettCurr and PayCurr are separate String cells, and the row performs no conversion or
        ''' check between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurr() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.SettCurrColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.SettCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount cells are Decimal, so sums of fee and tax figures keep exact base-10 values; only
        ''' the two rate properties further down are Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                ' Reading a DBNull amount throws InvalidCastException here instead of yielding
                ' zero, so totals over many rows need an IsNull test per cell.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetProceed is stored, not computed: reading it does not subtract any fee or tax cell
        ''' from GrossProceed, so code that changes a fee must also write NetProceed for the figures
        ''' to agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.NetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Management, custodian, performance and wrap fees each have a matching tax cell below;
        ''' they are independent columns and no property here derives a tax from its fee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpMngFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMngFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing MngFeeTax leaves ExpMngFee and NetProceed unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.MngFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.MngFeeTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpCustFee pairs with CustFeeTax below; as with the other fee pairs, each cell is read
        ''' and written on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpCustFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpCustFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpCustFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.CustFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.CustFeeTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpPerformanceFee pairs with PerfFeeTax; a zero fee does not force a zero tax, since
        ''' nothing links the cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpPerformanceFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpPerformanceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpPerformanceFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.PerfFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.PerfFeeTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpBankCharges is a separate cell from ExpBankChargesMYR further down; writing one
        ''' leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBankCharges() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpMaintenanceFee and ExpBankCharges have no tax cell among these properties, unlike the
        ''' four paired fees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpMaintenanceFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMaintenanceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMaintenanceFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpWrapFee pairs with WrapFeeTax; both are plain Decimal cells with no derived value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpWrapFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpWrapFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpWrapFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.WrapFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.WrapFeeTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Type and Status are free String cells; nothing here limits them to a fixed set of codes,
        ''' so any check on allowed values has to happen before the write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.TypeColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' An empty Status cell throws InvalidCastException on read rather than returning
                ' an empty string.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.StatusColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCurr() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.PayCurrColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.PayCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rates are Double while amounts are Decimal; in Visual Basic a Decimal times a Double
        ''' gives a Double, so 100.10D * 4.2 yields about 420.42 with binary rounding, and assigning
        ''' that to a Decimal property such as GrossAmountMYR narrows it implicitly under Option
        ''' Strict Off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateToMYR() As Double
            Get
                ' A DBNull rate fails here with InvalidCastException rather than reading as zero,
                ' so a multiplication never silently uses an empty rate.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExchgRateToMYRColumn),Double)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExchgRateToMYRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MiddleExchangeRate is a second, independent rate cell; nothing in the row chooses
        ''' between it and ExchgRateToMYR.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MiddleExchangeRate() As Double
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.MiddleExchangeRateColumn),Double)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.MiddleExchangeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GrossAmountMYR and NetAmountMYR are stored figures and are not recomputed from
        ''' GrossProceed, NetProceed or either rate when those cells change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossAmountMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossAmountMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossAmountMYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmountMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.NetAmountMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.NetAmountMYRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpBankChargesMYR is written on its own; changing ExchgRateToMYR afterwards does not
        ''' rescale it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBankChargesMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesMYRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentMode, ChequeNo and ChequeDate are independent cells; the row does not require a
        ''' cheque number or date for any payment mode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentMode() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.PaymentModeColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.PaymentModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so a cheque number keeps any leading zeros exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChequeNo() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeNoColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Date here, ChequeDate throws InvalidCastException on a DBNull cell, so rows
        ''' without a cheque need an IsNull test before this is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChequeDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReportDateOne and ReportDateTwo are separate Date cells; no ordering between them is
        ''' checked on write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportDateOne() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateOneColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportDateTwo() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateTwoColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateTwoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remarks returns the stored text unchanged; an empty cell throws rather than giving an
        ''' empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inactive is a Boolean flag; a DBNull cell throws InvalidCastException instead of reading
        ''' as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Boolean
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.InactiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.InactiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The KeyIn, Processed, Approve and RequestApprove groups each pair a Date with a String
        ''' user cell; the row fills neither part automatically, so callers stamp both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing ProcessedDate does not touch ProcessedBy; the two must be set together to stay
        ''' consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessedDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing ApproveDate leaves ApprovedBy and the RequestApprove pair unchanged; no sequence
        ''' between request and approval stamps is enforced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApproveDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ApproveDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ApproveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ApprovedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RequestApproveDate is stored independently of ApproveDate, so a row may hold either,
        ''' both or neither.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestApproveDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApproveDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApproveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestApprovedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApprovedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HandlingChargesMYR and SSTAmountMYR are separate stored Decimal cells; neither is
        ''' derived from the other on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HandlingChargesMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.HandlingChargesMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.HandlingChargesMYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTAmountMYR() As Decimal
            Get
                ' Reading an empty SSTAmountMYR cell throws InvalidCastException, the same as
                ' every other getter in this class.
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.SSTAmountMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.SSTAmountMYRColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BreachDTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend and needs a DataRowBuilder, which only a DataTable supplies,
        ''' so new rows come from the table's NewRow rather than from New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first because it attaches the row to its table; Me.Table
            ' is only set after this call.
            MyBase.New(rb)
            ' Caches the owning table as BreachDTDataTable so each property reaches its typed
            ' column objects directly; the cast throws InvalidCastException if the row belongs to
            ' a table of another type.
            Me.tableBreachDT = CType(Me.Table,BreachDTDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the withdrawal row, each BreachDT getter traps the conversion failure and
        ''' rethrows it as StrongTypingException with the original exception as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The Try covers only the read and conversion; the setter has no handler, so write
                ' errors from the DataColumn reach the caller unchanged.
                Try 
                    Return CType(Me(Me.tableBreachDT.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Passing e as the inner exception lets callers that catch
                    ' StrongTypingException still reach the underlying InvalidCastException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode has IsqStockCodeNull and SetqStockCodeNull helpers below, so callers can test
        ''' before reading instead of catching StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AvailableLimit and Total are Double cells; comparing them is left to callers, and no
        ''' property here sets Breach from them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvailableLimit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.AvailableLimitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailableLimit' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.AvailableLimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Total is stored, not summed from other rows; a DBNull cell throws StrongTypingException
        ''' on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.TotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qEventTrxID is a plain String cell with no helper pair, so an empty cell can only be
        ''' detected through the row's IsNull by column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qEventTrxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventTrxID' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Approved, Updated and Breach are Boolean flags that throw StrongTypingException when
        ''' DBNull rather than reading as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.ApprovedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Notes is returned as stored; an empty cell raises StrongTypingException instead of
        ''' yielding an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.NotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LimitType is a free String; no value set is enforced when it is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.LimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitType' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.LimitTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing Updated does not change any other flag on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.UpdatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.UpdatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Breach is stored independently; writing AvailableLimit or Total leaves it as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Breach() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.BreachColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Breach' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.BreachColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Calls DataRow.IsNull with the cached column object, which is True when the cell holds
        ''' DBNull; a freshly created row reports True unless the column defines a DefaultValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value, through the indexer; afterwards
        ''' IsqFundCodeNull returns True and the qFundCode getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' The write can be rejected if the column disallows nulls, so clearing is not
            ' guaranteed to succeed.
            Me(Me.tableBreachDT.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same test as IsqFundCodeNull, applied to the qStockCode column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.qStockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Clearing qStockCode leaves qFundCode and every other cell as they were.
            Me(Me.tableBreachDT.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
