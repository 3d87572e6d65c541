' Exposes one row of the sp_GetUTFOrderByFundHouseNTradeDt table in the DsProUTFFo DataSet as
' typed properties, so callers handle order fields as Decimal, Double, String, Date, Boolean,
' Short or Integer rather than Object. Each property reads and writes through the inherited
' DataRow indexer. The indexer is keyed by a DataColumn taken from the
' tablesp_GetUTFOrderByFundHouseNTradeDt field, so the row's stored values are the only state
' involved. Getters convert with CType at run time, which Option Strict Off permits on the Object
' the indexer returns. Getters from CurrentHolding to GroupingFlag turn a failed conversion into a
' StrongTypingException naming the column, while the getters before them let the
' InvalidCastException escape. The IsXNull and SetXNull members let callers test for DBNull and
' store it, since no typed getter can return it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' CommAdj is a Decimal view of CommAdjColumn. Its getter has no DBNull guard, so a null in
        ''' this column surfaces as a bare InvalidCastException from CType; callers unsure of the
        ''' data can test with the inherited DataRow.IsNull(column) before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                ' The indexer returns the stored value boxed as Object, and CType unboxes it to
                ' Decimal, so a stored 12.50 comes back as 12.50 with its scale intact.
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CommAdjColumn),Decimal)
            End Get
            Set
                ' Writing through the indexer outside BeginEdit applies the change at once, moves
                ' an Unchanged row to Modified and raises the table's ColumnChanging and
                ' ColumnChanged events; the column's DataType decides whether the value is
                ' accepted.
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CommAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SwitchFee follows the same unguarded Decimal pattern as CommAdj; only the target column
        ''' differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other fee columns, TransferFee is Decimal, so fee sums stay exact in base ten:
        ''' 0.10 + 0.20 gives exactly 0.30, which Double arithmetic would not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TransferFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the Decimal amount columns around it, this rate is a Double. In Visual Basic a
        ''' Decimal times a Double yields a Double, so any product of this rate with an amount such
        ''' as FCNetProceed is a binary floating-point value and may need CDec and rounding to
        ''' return to Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                ' CType to Double fails on DBNull with InvalidCastException, and this getter has
                ' no StrongTypingException wrapper.
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExchgRateSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FCNetProceed is a Decimal accessor for FCNetProceedColumn. A newly created row holds the
        ''' column's default, which is DBNull unless a DefaultValue is set, so such a row must be
        ''' given a value before this getter is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FCNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns use the same unguarded CType. In Visual Basic, converting DBNull to
        ''' String throws InvalidCastException instead of yielding Nothing or an empty string, so a
        ''' null ThirdPartyRefId cannot be read through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ThirdPartyRefIdColumn),String)
            End Get
            Set
                ' To store a database null here, write Convert.DBNull through the row indexer, as
                ' the SetXNull methods further down do; this String setter cannot take DBNull
                ' itself.
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored text as is, with no trimming or case change, so
        ''' comparisons against EPFTransactionCode must allow for whatever padding the column holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReleaseControl is another plain String accessor; its value passes through unchanged in
        ''' both directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ReleaseControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For this Boolean accessor, CType on a boxed Boolean only unboxes it, while DBNull
        ''' throws; a missing FullRedemption value is never read as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FullRedemptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column has a length limit, the indexer assignment enforces it; this setter adds
        ''' no check of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uploaded is typed as String rather than Boolean, so whatever marker text the column
        ''' stores is returned verbatim and callers compare it as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UploadedColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UploadedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ErrDesc is unguarded, so reading it when the column is DBNull throws. Code that treats
        ''' an absent error text as meaning no error must check the row's IsNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ErrDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBreachID is read and written as String through qBreachIDColumn, with no conversion
        ''' beyond CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qBreachIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qApprovalID uses the same String pattern; like the other q-prefixed properties, it maps
        ''' to the column of the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qApprovalIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For this Date accessor, unboxing a stored DateTime keeps its time of day and Kind as
        ''' stored, and DBNull throws rather than giving Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApprovedDateColumn),Date)
            End Get
            Set
                ' Setting Nothing here stores Date's default, #1/1/0001#, not a null, because
                ' Nothing converts to a value type's default before the setter runs.
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApprovedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qUTFGroupID is a String accessor; rows are not grouped by this code, which only moves
        ''' the value in and out of qUTFGroupIDColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qOrderBreachID is kept apart from qBreachID; each maps to its own column, and setting
        ''' one leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to ExcludeCost stores False, since Nothing becomes the Boolean
        ''' default, so this setter cannot clear the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExcludeCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleGroup is an unguarded String accessor; a DBNull value throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleGroupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRSContributeType is held as Short (Int16); the setter passes the Short to the indexer,
        ''' and the getter converts the stored value back with CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSContributeTypeColumn),Short)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SwitchType is also Short; callers compare its numeric value, since the code attaches no
        ''' names to the numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchType() As Short
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeColumn),Short)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SwithcInPerc keeps its spelling as it stands and maps to SwithcInPercColumn. As a
        ''' Double, a percentage computed by division is inexact, so compare such values with a
        ''' tolerance rather than with equality.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwithcInPerc() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwithcInPercColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwithcInPercColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RptSendStatus is status text stored as String and returned verbatim; no set of allowed
        ''' values is checked here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptSendStatus() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RptSendStatusColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RptSendStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DealerKeyInDate and DealerKeyInBy are separate columns. Nothing here keeps them in step,
        ''' so setting one leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DealerKeyInBy is an unguarded String accessor; DBNull throws InvalidCastException on
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row whose CancelDate holds DBNull throws InvalidCastException on read, so test it with
        ''' the row's IsNull(column) first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CancelBy is a String accessor paired by name with CancelDate but independent of it in
        ''' code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is a Date accessor; assigning Nothing stores #1/1/0001#, not DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is an unguarded String accessor for KeyInByColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName is returned exactly as stored, with no lookup or formatting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockName is the last getter without a Try; the getters after it wrap their conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CurrentHolding is the first of the guarded getters: a Decimal view of
        ''' CurrentHoldingColumn that reports DBNull as a StrongTypingException, so check
        ''' IsCurrentHoldingNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentHolding() As Decimal
            Get
                ' Only InvalidCastException is caught, which is what CType raises on DBNull. Other
                ' failures from the indexer, such as reading a deleted row, pass through
                ' unchanged.
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split with & _ only for line length; it reads as one
                    ' sentence naming 'CurrentHolding' and the table, and the original exception
                    ' travels as InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentHolding' in table 'sp_GetUTFOrderByFundHouseNT"& _ 
                            "radeDt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0D, not DBNull, because Nothing becomes Decimal's
                ' default; use SetCurrentHoldingNull to clear the field.
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HolidayDate is a guarded Date getter. A row where HolidayDate is DBNull throws
        ''' StrongTypingException, so call IsHolidayDateNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolidayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HolidayDate' in table 'sp_GetUTFOrderByFundHouseNTrade"& _ 
                            "Dt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing here becomes #1/1/0001#, which is a real date; use SetHolidayDateNull to
                ' mark the holiday date as absent.
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InterSwitchFlag is held as Integer, not Boolean, so callers test its numeric value;
        ''' DBNull is reported as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterSwitchFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterSwitchFlag' in table 'sp_GetUTFOrderByFundHouseNT"& _ 
                            "radeDt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0; SetInterSwitchFlagNull is how DBNull gets stored in
                ' this column.
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IntraSwitchPairCode and IntraSwitchPairName are separate columns, and their setters do
        ''' not keep them in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntraSwitchPairCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntraSwitchPairCode' in table 'sp_GetUTFOrderByFundHou"& _ 
                            "seNTradeDt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a code here does not look up or update IntraSwitchPairName.
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The IntraSwitchPairName getter uses the same Try pattern as the code getter; test
        ''' IsIntraSwitchPairNameNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntraSwitchPairName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntraSwitchPairName' in table 'sp_GetUTFOrderByFundHou"& _ 
                            "seNTradeDt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrnDesc is a guarded String getter; a DBNull becomes StrongTypingException, so call
        ''' IsTrnDescNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDesc' in table 'sp_GetUTFOrderByFundHouseNTradeDt' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRSFlag is a guarded Boolean. The Try turns DBNull into StrongTypingException, so a
        ''' missing flag is never read as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRSFlag' in table 'sp_GetUTFOrderByFundHouseNTradeDt' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EPFFlag is guarded the same way as PRSFlag; an absent value throws instead of
        ''' defaulting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPFFlag' in table 'sp_GetUTFOrderByFundHouseNTradeDt' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StatusDesc is a guarded String; the message text below names 'StatusDesc' so the failing
        ''' column is identifiable from the exception alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusDesc' in table 'sp_GetUTFOrderByFundHouseNTradeDt"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GroupingFlag is an Integer with the same guard; assigning Nothing to it stores 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupingFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupingFlag' in table 'sp_GetUTFOrderByFundHouseNTrade"& _ 
                            "Dt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns DataRow.IsNull for CurrentHoldingColumn, which is True exactly when the field
        ''' holds DBNull. Typical use is If Not row.IsCurrentHoldingNull() Then total +=
        ''' row.CurrentHolding, which avoids the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrentHoldingNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value, through the indexer. Afterwards
        ''' IsCurrentHoldingNull returns True, and the CurrentHolding getter throws until a Decimal
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrentHoldingNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when HolidayDate holds DBNull; the HolidayDate getter must only be called
        ''' when this is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHolidayDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in HolidayDateColumn and raises the same column change events as any
        ''' indexer write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHolidayDateNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when InterSwitchFlag holds DBNull, which lets callers tell an absent flag
        ''' from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInterSwitchFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in InterSwitchFlagColumn; assigning Nothing to the property would store 0
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInterSwitchFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when IntraSwitchPairCode holds DBNull; the string getter throws in that
        ''' case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntraSwitchPairCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in IntraSwitchPairCodeColumn, leaving IntraSwitchPairName as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntraSwitchPairCodeNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when IntraSwitchPairName holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntraSwitchPairNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in IntraSwitchPairNameColumn through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntraSwitchPairNameNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when TrnDesc holds DBNull; check it before reading the TrnDesc property,
        ''' whose getter throws StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn)
        End Function
        
    End Class
    
End Class
End Namespace
