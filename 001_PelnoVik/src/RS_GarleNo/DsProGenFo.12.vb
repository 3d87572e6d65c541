' Typed row accessors and row-change event arguments for the DsProGenFo DataSet. Each row property
' reads or writes one column of its DataRow through the DataColumn object held by the owning typed
' table. The getter unboxes the stored value to the property's CLR type. The setter goes back
' through the DataRow indexer, so ADO.NET type conversion, column events and RowState tracking all
' apply. The event-argument classes each carry one typed row and the DataRowAction describing what
' happened to it, for any handler that receives them. With Option Strict Off, the CType casts from
' Object use Visual Basic's runtime conversions rather than a strict unbox.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOTransactionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the boxed cell through the DataRow indexer and converts it to Decimal. A DBNull
        ''' cell cannot be converted, so the getter throws InvalidCastException. Callers that may
        ''' meet a null column should test DataRow.IsNull with the column first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                ' Indexing by the DataColumn object reaches the cell directly, without the name
                ' lookup that the string overload of the indexer performs.
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.GrossProceedColumn),Decimal)
            End Get
            Set
                ' Assignment through the indexer converts and validates the value against the
                ' column's DataType and raises ColumnChanging and ColumnChanged on the table. It
                ' also moves an attached Unchanged row to Modified, or only proposes the value
                ' while the row is inside BeginEdit.
                Me(Me.tableFoDORDAVIOTransactionTrnHst.GrossProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal holds base-ten amounts exactly: 0.1D + 0.2D is exactly 0.3D. Adding proceeds
        ''' columns together therefore gains no binary rounding error, unlike the Double columns in
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                ' Follows the same unbox-or-throw rule as GrossProceed. No relation between the
                ' gross and net values is computed or checked here.
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetProceedFC is a separate column from NetProceed. Writing one leaves the other
        ''' untouched, and the property performs no currency conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceedFC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SaleCostFC and SaleCostSC are two independent cells, and this accessor never derives one
        ''' from the other. A caller that changes one must update the other itself if the two are
        ''' meant to agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleCostFC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostFCColumn),Decimal)
            End Get
            Set
                ' With Option Strict Off, a Decimal stored into a column of another numeric
                ' DataType is converted by the DataColumn. If the column cannot hold the value,
                ' the set throws and leaves the cell unchanged.
                Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleCostSC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text as is. An empty string is a real stored value and is distinct
        ''' from a null cell, which makes this getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyParcelID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.BuyParcelIDColumn),String)
            End Get
            Set
                ' If the column sets a MaxLength, a longer string is rejected by the DataRow with
                ' an ArgumentException rather than being truncated.
                Me(Me.tableFoDORDAVIOTransactionTrnHst.BuyParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double is binary floating point, so a yield such as 0.1 is stored only approximately.
        ''' For example, 0.1 + 0.2 evaluates to 0.30000000000000004. Compare values of this column
        ''' with a tolerance rather than with equality.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YieldRate() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.YieldRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.YieldRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor that follows the GrossProceed read and write rules. It does no accrual
        ''' arithmetic of its own; it only returns what was stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccInt() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.AccIntColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.AccIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain stored Decimal. It is not computed from AccInt or any date column of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterestToMaturity() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.InterestToMaturityColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.InterestToMaturityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns a Short and does not map the value to Boolean. If the column's DataType is wider
        ''' than Int16, the runtime conversion throws OverflowException for a stored value outside
        ''' -32768..32767, for example 40000.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RolloverFlag() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.RolloverFlagColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.RolloverFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any stored number reads back unchanged, for example 2 returns 2. Callers testing this
        ''' flag must compare numerically and decide for themselves how to treat values other than 0
        ''' and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.IslamicFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The expense columns starting here are kept separately, and the row exposes no total. A
        ''' caller summing them must read each one, and any null cell among them throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpBrokerageFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor that follows the same rules as ExpBrokerageFee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpClearingFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpClearingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor that follows the same rules as ExpBrokerageFee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpStampDuty() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpStampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpStampDutyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor that follows the same rules as ExpBrokerageFee. Its value is neither
        ''' checked against nor derived from the CorpExTax column below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpTax() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last of the separate expense columns. Like the others, it is never combined
        ''' with its neighbours inside the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpOtherFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpOtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpOtherFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CorpExIncome, CorpExTax and CorpExFee are independent stored amounts. Nothing here
        ''' enforces a relation between them, such as income minus tax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExIncome() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExIncomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor; a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExTax() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor; a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The currency text is stored without any check of format or length beyond the column's
        ''' own MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExSettCurrency() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExSettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExSettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text reference with the same empty-versus-null distinction as BuyParcelID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherRef() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.OtherRefColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.OtherRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column like YieldRate, so prices are approximate in binary. For example, 1.1 * 3
        ''' gives 3.3000000000000003.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExercisePrice() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExercisePriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExercisePriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so an empty cell cannot read back as Nothing: a DBNull cell throws
        ''' instead. Assigning Nothing to this property stores DateTime.MinValue (#1/1/0001#) as an
        ''' actual value, not a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExerciseDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExerciseDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExerciseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the ExerciseDate rules. Storing Nothing writes #1/1/0001#, which later reads
        ''' back as a valid date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CallDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CallDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with the same DBNull-throws and Nothing-becomes-MinValue behaviour as
        ''' ExerciseDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.LCDColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with the same DBNull-throws and Nothing-becomes-MinValue behaviour as
        ''' ExerciseDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NCDColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts any string, subject to the column's constraints. The code is not compared with
        ''' any other column of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NewStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NewStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The pair is stored as a single string and is never split or validated here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyPair() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CurrencyPairColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as text rather than as a Boolean or enum. Callers compare it as a string, so
        ''' case and spacing in the stored value matter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFlag() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.UploadFlagColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.UploadFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds whatever description was assigned. The getter does not join this value with
        ''' ValidationResult.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ErrDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored free text; no rule here links this value to UploadFlag or ErrDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidationResult() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ValidationResultColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ValidationResultColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor with the usual DataRow indexer behaviour: a DBNull cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileCategory() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.FileCategoryColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.FileCategoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Integer. Any uniqueness or ordering of sequence numbers would have to
        ''' come from table constraints, not from this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordSeq() As Integer
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.RecordSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.RecordSeqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; an empty value and a null cell behave differently, as described for
        ''' BuyParcelID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qAssetAccTypeColumn) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed row for the FoCTMMapFundPdf table. It holds three string code columns plus the date
    ''' and user that keyed the row in, each read and written through the cached table reference.
    ''' </summary>
    Public Class FoCTMMapFundPdfRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and only read afterwards. Every property uses it to reach
        ''' its column objects without casting Me.Table on each access.
        ''' </summary>
        Private tableFoCTMMapFundPdf As FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' Friend scope keeps construction inside this assembly. The DataRowBuilder argument can
        ''' only come from a DataTable, so rows are created through the table, for example via
        ''' NewRow, and not directly by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table and allocates its record.
            ' Me.Table is only valid after this call, which is why the cast follows it.
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder belongs to any other table type. Row
            ' creation therefore fails at once instead of failing later inside a property.
            Me.tableFoCTMMapFundPdf = CType(Me.Table,FoCTMMapFundPdfDataTable)
        End Sub
        
        ''' <summary>
        ''' String accessor on the cached typed table. Reading a null cell throws, so test IsNull
        ''' first when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExtCode() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.qExtCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.qExtCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same string rules as qExtCode. No value list is enforced by this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.SourceTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of qExtCode, and the row does not check whether the two codes
        ''' correspond.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLocalCode() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.qLocalCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.qLocalCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date value type: a DBNull cell throws on read, and assigning Nothing stores #1/1/0001#.
        ''' Neither this property nor the constructor stamps the current time automatically.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string column; the setter records whatever name it is given, and nothing fills it
        ''' in automatically.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FoDORDAVIOInstructionTrnHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a reference to the row itself, not a copy. A handler that edits through Row
        ''' changes the row in its DataSet.
        ''' </summary>
        Private eventRow As FoDORDAVIOInstructionTrnHstRow
        
        ''' <summary>
        ''' One of the DataRowAction values: Nothing, Delete, Change, Rollback, Commit, Add,
        ''' ChangeOriginal or ChangeCurrentAndOriginal.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking them. Passing Nothing for row produces an event
        ''' whose Row property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoDORDAVIOInstructionTrnHstRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; the base class has no state to set up.
            MyBase.New
            ' Written only here, and no setter exists, so a handler cannot swap the row it was
            ' given.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' When Action is Delete and the row is already deleted, reading its typed properties
        ''' throws DeletedRowInaccessibleException. This is because they read the current version.
        ''' Use the DataRowVersion.Original indexer instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoDORDAVIOInstructionTrnHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a single handler branch on the kind of change, for example treating Add differently
        ''' from Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the value captured at construction, even if the row's RowState has
                ' changed since then.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FoDORDAVIOInstructionTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same contract as FoDORDAVIOInstructionTrnHstRowChangeEvent: the row and action are fixed at
        ''' construction, and Row returns the live FoDORDAVIOInstructionTrnRow.
        ''' </summary>
        Private eventRow As FoDORDAVIOInstructionTrnRow
        
        ''' <summary>
        ''' Records which DataRowAction the row went through. It is read back unchanged through
        ''' Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are captured by reference or value at construction, and no validation is
        ''' done on either argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoDORDAVIOInstructionTrnRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; the base class adds no state.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoDORDAVIOInstructionTrnRow
            Get
                ' Returns the stored reference, so reading it repeatedly always yields the same
                ' object.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the captured DataRowAction. A Rollback value means the row's pending
                ' edits were discarded, so its current values are the restored ones.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FoCTMMapStockPdfRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the affected row, shared with the table and every other holder of the row.
        ''' </summary>
        Private eventRow As FoCTMMapStockPdfRow
        
        ''' <summary>
        ''' DataRowAction captured at construction and never changed afterwards.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts any row and action, including Nothing for row and DataRowAction.Nothing, without
        ''' checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoCTMMapStockPdfRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; no other base setup takes place.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoCTMMapStockPdfRow
            Get
                ' For an Add action the row is already attached to its table, so its typed
                ' properties can be read normally.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Compare against DataRowAction members rather than numeric values, because the
                ' enum values are bit flags.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexPositionMstHst_OverviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same fixed row and action contract for LorvoVexPositionMstHst_OverviewRow. Handlers share
        ''' one row reference.
        ''' </summary>
        Private eventRow As LorvoVexPositionMstHst_OverviewRow
        
        ''' <summary>
        ''' Kept alongside eventRow and exposed only through the read-only Action property.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexPositionMstHst_OverviewRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; no other base setup takes place.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexPositionMstHst_OverviewRow
            Get
                ' Because the same row object reaches every handler, a change one handler makes is
                ' visible to the handlers that run after it.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' A Commit value means the row's changes were accepted, so its RowState is
                ' Unchanged by the time handlers read it.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same fixed row and action contract for pLorvoVexNavTwrrHstProductMarketValueChartDataRow.
        ''' </summary>
        Private eventRow As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
        
        ''' <summary>
        ''' The action for this chart-data row, exposed unchanged through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexNavTwrrHstProductMarketValueChartDataRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; no other base setup takes place.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexNavTwrrHstProductMarketValueChartDataRow
            Get
                ' Returns the stored reference; a Nothing row passed to the constructor comes back
                ' as Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action captured when this argument was created.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FoDORDAVIOUploadFieldCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same fixed row and action contract for FoDORDAVIOUploadFieldCalsavoRow. Row is the live row, not
        ''' a snapshot.
        ''' </summary>
        Private eventRow As FoDORDAVIOUploadFieldCalsavoRow
        
        ''' <summary>
        ''' DataRowAction for the upload-field row, never changed after construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoDORDAVIOUploadFieldCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; no other base setup takes place.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoDORDAVIOUploadFieldCalsavoRow
            Get
                ' Returns the stored row reference without touching its RowState.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' ChangeOriginal and ChangeCurrentAndOriginal are also possible values. Handlers
                ' that only test Change miss those two.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same fixed row and action contract for FoDORDAVIOUploadSourceIDCalsavoRow.
        ''' </summary>
        Private eventRow As FoDORDAVIOUploadSourceIDCalsavoRow
        
        ''' <summary>
        ''' Captured action, paired with the row reference declared above it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoDORDAVIOUploadSourceIDCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; no other base setup takes place.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoDORDAVIOUploadSourceIDCalsavoRow
            Get
                ' Returns the shared row reference; edits made through it change the table's data
                ' directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action exactly as it was passed in.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FoDORDAVIOUploadMapCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same fixed row and action contract for FoDORDAVIOUploadMapCalsavoRow.
        ''' </summary>
        Private eventRow As FoDORDAVIOUploadMapCalsavoRow
        
        ''' <summary>
        ''' Captured action for the mapping row, exposed through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoDORDAVIOUploadMapCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; no other base setup takes place.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoDORDAVIOUploadMapCalsavoRow
            Get
                ' Returns the stored reference, which is the same object the table holds.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the DataRowAction recorded at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class FoIntBloombergAIMTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Read-only reference to the affected FoIntBloombergAIMTrnRow, shared with the table.
        ''' </summary>
        Private eventRow As FoIntBloombergAIMTrnRow
        
        ''' <summary>
        ''' The DataRowAction describing what happened to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Assigns both fields as given, with no validation and no copying.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoIntBloombergAIMTrnRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor; no other base setup takes place.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoIntBloombergAIMTrnRow
            Get
                ' When Action is Delete and the row is already deleted, its typed getters throw.
                ' Read its Original version through the indexer instead.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action unchanged. Because the field has no setter, it always matches
                ' the value passed to the constructor.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
End Namespace
