' Typed row classes nested in the DsProGenFo DataSet give strongly typed read and write access to
' the columns of five tables. Each constructor in this file casts the owning DataTable to its
' typed class once and keeps it in a field. Every property then indexes the base DataRow with a
' DataColumn from that table and converts the boxed value with CType. A bare cast lets a DBNull
' cell fail with the raw cast error. A Try-wrapped cast instead rethrows as StrongTypingException
' and is paired with IsXxxNull and SetXxxNull methods. Setters go through the DataRow indexer, so
' column type checks, change events and RowState tracking apply.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOTransactionTrnHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is enabled. The same attribute pair precedes every member below, so stepping into a
            ''' property from calling code goes straight past the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' The DataColumn comes from the row's typed table field, so the cell is found
                    ' by column object rather than by name. There is no Try block here, so a
                    ' DBNull cell makes the CType to Decimal fail and the cast error reaches the
                    ' caller unwrapped. The rows further down wrap that error in a
                    ' StrongTypingException instead.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' Assigning through the DataRow indexer checks the value against the column's
                    ' DataType and raises ColumnChanging and ColumnChanged on the table. It also
                    ' records the change for RowState tracking. A Decimal argument has no null
                    ' state, so this setter can never write DBNull.
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' TranPrice is a Double, a binary floating type, while the proceeds and fee
                    ' amounts are Decimal. A value such as 0.1 is not held exactly as a Double.
                    ' Multiplying a Decimal amount by this price yields a Double. Under Option
                    ' Strict Off, that Double can be assigned back to a Decimal property without
                    ' an explicit conversion.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.TranPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' A DBNull exchange rate fails the Double cast in the same way as the Decimal
                    ' columns. No fallback rate such as zero or one is supplied at this level.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.ExchgRateSFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GrossProceed() As Decimal
                Get
                    ' The getter returns whatever the table holds. Nothing on this row relates
                    ' gross proceeds to net proceeds or to the expense columns, so any consistency
                    ' between them rests on the code that fills the row.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.GrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.GrossProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SaleCostFC() As Decimal
                Get
                    ' The cost columns are read and written independently with the same bare
                    ' Decimal cast. Setting one does not recompute or touch any other column of
                    ' the row.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostFCColumn),Decimal)
                End Get
                Set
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyParcelID() As String
                Get
                    ' For a String column, the bare CType does not turn DBNull into Nothing or an
                    ' empty string; a DBNull cell fails the cast. Callers therefore cannot use an
                    ' empty result to detect a missing value, and must check DataRow.IsNull with
                    ' the table's column before reading.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.BuyParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.BuyParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YieldRate() As Double
                Get
                    ' The yield is returned exactly as stored, with no rounding or scaling. Like
                    ' the price columns, it uses Double, while amounts such as accrued interest
                    ' below use Decimal.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.YieldRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.YieldRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccInt() As Decimal
                Get
                    ' Decimal keeps up to 28 significant digits in base ten, so an amount such as
                    ' 1234.56 round-trips exactly through this property. The Double columns above
                    ' do not guarantee that.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.AccIntColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.AccIntColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RolloverFlag() As Short
                Get
                    ' RolloverFlag is stored as a Short, not a Boolean, so the property exposes
                    ' whatever small integer the cell holds. Nothing here limits it to 0 and 1.
                    ' Under Option Strict Off, assigning an Integer such as 40000 compiles but
                    ' throws OverflowException at run time, because the value exceeds the Short
                    ' range of 32767.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.RolloverFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.RolloverFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    ' Because the flag is numeric, CBool(IslamicFlag) is True for any nonzero
                    ' value. A comparison such as IslamicFlag = True behaves differently: it
                    ' converts True to -1, so it is False when the stored value is 1.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.IslamicFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.IslamicFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpBrokerageFee() As Decimal
                Get
                    ' Each expense column is read on its own and no total is computed on the row.
                    ' Summing the expense properties is left to the caller, and that sum fails if
                    ' any one of them holds DBNull.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpBrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpBrokerageFeeColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CorpExIncome() As Decimal
                Get
                    ' This class offers no null-check method for this column. A DBNull value can
                    ' only be detected through the base DataRow.IsNull, using the matching column
                    ' from the typed table.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExIncomeColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CorpExSettCurrency() As String
                Get
                    ' The currency is plain text with no check against any list of codes. Writing
                    ' any string succeeds, as long as it fits the column's MaxLength when one is
                    ' set.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExSettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExSettCurrencyColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExercisePrice() As Double
                Get
                    ' The exercise price is another Double column, so the same binary floating
                    ' point caveats apply as for TranPrice.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExercisePriceColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.ExercisePriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExerciseDate() As Date
                Get
                    ' Date is a value type, so DBNull cannot map to Nothing here, and a DBNull
                    ' cell fails the cast. A stored Date.MinValue, by contrast, reads back
                    ' normally. A default date and a missing date therefore look different to
                    ' callers.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExerciseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.ExerciseDateColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' The Date columns are read independently. No getter compares one date with
                    ' another, so no ordering between them is enforced on this row.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.LCDColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewStockCode() As String
                Get
                    ' The code is returned as stored, without trimming or case normalisation. Any
                    ' lookup that uses it depends on the exact stored text.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NewStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.NewStockCodeColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UploadFlag() As String
                Get
                    ' The upload flag is held as a String, so comparisons against it are text
                    ' comparisons. They depend on the exact stored characters, including case and
                    ' any padding.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.UploadFlagColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.UploadFlagColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValidationResult() As String
                Get
                    ' ValidationResult and ErrDesc are plain text storage. The row performs no
                    ' validation of its own, and writing either property only changes that cell.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ValidationResultColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.ValidationResultColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecordSeq() As Integer
                Get
                    ' The sequence value is returned as stored. Nothing on the row checks it
                    ' against the sequences of other rows, so uniqueness and ordering depend on
                    ' the table's constraints or on the code that assigns it.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.RecordSeqColumn),Integer)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.RecordSeqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    ' Empty text and DBNull are different states for this column. Only the empty
                    ' string reads back through this property without an error.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qAssetAccTypeColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FoCTMMapFundPdfRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This field holds the typed table cache that every accessor of the class reads its
            ''' DataColumn objects from. The constructor sets it, so it is in place before any
            ''' property can run.
            ''' </summary>
            Private tableFoCTMMapFundPdf As FoCTMMapFundPdfDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder. Rows are therefore created
            ''' through the owning table's row factory, for example NewRow, and not by outside code
            ''' calling New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the table carried by the builder.
                ' Me.Table only has a value after this call, so the cast below must come second.
                MyBase.New(rb)
                ' The cast throws if the row's table is not a FoCTMMapFundPdfDataTable. Storing
                ' the result once spares every accessor a repeated cast.
                Me.tableFoCTMMapFundPdf = CType(Me.Table,FoCTMMapFundPdfDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qExtCode() As String
                Get
                    ' None of the accessors in this class catch the cast error. A DBNull in any of
                    ' its columns therefore surfaces as the raw cast exception rather than a
                    ' StrongTypingException.
                    Return CType(Me(Me.tableFoCTMMapFundPdf.qExtCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCTMMapFundPdf.qExtCodeColumn) = value
                End Set
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Reading a DBNull key-in date fails for the same reason as the Date columns
                    ' above: the value-type result has no way to represent a missing date.
                    Return CType(Me(Me.tableFoCTMMapFundPdf.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoCTMMapFundPdf.KeyInDateColumn) = value
                End Set
            End Property
            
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
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_MIDENOCustodianUploadProcessRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This is the typed table cache for the procedure-result row. The sErrMsg accessors
            ''' and the null helpers all take sErrMsgColumn from it.
            ''' </summary>
            Private tablesp_MIDENOCustodianUploadProcess As sp_MIDENOCustodianUploadProcessDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first so that Me.Table refers to the table from
                ' the builder before the cast on the next statement.
                MyBase.New(rb)
                ' As with the other rows, this cast pins the row to its
                ' sp_MIDENOCustodianUploadProcessDataTable, and every accessor below depends on it.
                Me.tablesp_MIDENOCustodianUploadProcess = CType(Me.Table,sp_MIDENOCustodianUploadProcessDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sErrMsg() As String
                Get
                    Try 
                        ' The Try block lets the String cast fail on a DBNull cell, and then
                        ' replaces the generic cast error with one that names the column.
                        Return CType(Me(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is passed as the inner exception. The
                        ' new message identifies the column and table, and the underlying cause
                        ' stays available to handlers and logs.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'sErrMsg' in table 'sp_MIDENOCustodianUploadProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A String write stores the text as given. To clear the cell explicitly,
                    ' SetsErrMsgNull writes DBNull.
                    Me(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IssErrMsgNull() As Boolean
                ' DataRow.IsNull checks the cell's current value. Calling this before reading
                ' sErrMsg avoids the StrongTypingException. For example, after SetsErrMsgNull this
                ' returns True, and reading sErrMsg then throws.
                Return Me.IsNull(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetsErrMsgNull()
                ' Convert.DBNull is DBNull.Value. The write goes through the same indexer as the
                ' setter, so it raises the same column change events and affects RowState the same
                ' way.
                Me(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ModelPortfolioOverviewRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This is the typed table cache for the overview row. Its column properties supply
            ''' both the accessors and the IsNull and SetNull helpers.
            ''' </summary>
            Private tableModelPortfolioOverview As ModelPortfolioOverviewDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast pins the row to ModelPortfolioOverviewDataTable and fails if the row
                ' belongs to any other table type.
                Me.tableModelPortfolioOverview = CType(Me.Table,ModelPortfolioOverviewDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStrategyCode() As String
                Get
                    ' In this class, only the two numeric columns have the StrongTypingException
                    ' wrapping and the null helpers. A DBNull in qStrategyCode or StrategyName
                    ' fails with the raw cast error instead.
                    Return CType(Me(Me.tableModelPortfolioOverview.qStrategyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableModelPortfolioOverview.qStrategyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StrategyName() As String
                Get
                    Return CType(Me(Me.tableModelPortfolioOverview.StrategyNameColumn),String)
                End Get
                Set
                    Me(Me.tableModelPortfolioOverview.StrategyNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NoOfFund() As Integer
                Get
                    Try 
                        ' Example: if a strategy row's NoOfFund cell is DBNull, IsNoOfFundNull
                        ' returns True, and reading this property throws instead of returning 0.
                        Return CType(Me(Me.tableModelPortfolioOverview.NoOfFundColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' The inner InvalidCastException is kept as the cause, and the message
                        ' names both NoOfFund and ModelPortfolioOverview.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfFund' in table 'ModelPortfolioOverview' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioOverview.NoOfFundColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalNAV() As Decimal
                Get
                    Try 
                        ' No relation to NoOfFund is computed or checked here. The total is
                        ' whatever Decimal value the table holds, or an exception when the cell is
                        ' DBNull.
                        Return CType(Me(Me.tableModelPortfolioOverview.TotalNAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNAV' in table 'ModelPortfolioOverview' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioOverview.TotalNAVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNoOfFundNull() As Boolean
                ' This tests the same column that the NoOfFund getter reads, so a True result
                ' means reading that property would throw.
                Return Me.IsNull(Me.tableModelPortfolioOverview.NoOfFundColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNoOfFundNull()
                ' Writing DBNull is the only way to clear NoOfFund, because the typed setter takes
                ' an Integer and cannot express a missing value.
                Me(Me.tableModelPortfolioOverview.NoOfFundColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalNAVNull() As Boolean
                ' Check this before reading TotalNAV when a total may be absent. A False result
                ' means the Decimal cast will receive a stored value.
                Return Me.IsNull(Me.tableModelPortfolioOverview.TotalNAVColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalNAVNull()
                ' Like SetNoOfFundNull, this goes through the row indexer, so it raises
                ' ColumnChanging and ColumnChanged for TotalNAVColumn.
                Me(Me.tableModelPortfolioOverview.TotalNAVColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class ModelPortfolioFundListRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This is the typed table cache for the fund-list row. It supplies the qFundCode,
            ''' FundName and NAV columns to the accessors.
            ''' </summary>
            Private tableModelPortfolioFundList As ModelPortfolioFundListDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires the row to belong to a ModelPortfolioFundListDataTable. It
                ' runs once, here, rather than on every property access.
                Me.tableModelPortfolioFundList = CType(Me.Table,ModelPortfolioFundListDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' The fund code and name use a bare String cast. A DBNull value fails with the
                    ' raw cast error instead of a StrongTypingException.
                    Return CType(Me(Me.tableModelPortfolioFundList.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableModelPortfolioFundList.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Return CType(Me(Me.tableModelPortfolioFundList.FundNameColumn),String)
                End Get
                Set
                    Me(Me.tableModelPortfolioFundList.FundNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    Try 
                        ' NAV is the one guarded read in this class. A DBNull cell is turned into
                        ' the StrongTypingException below rather than a zero.
                        Return CType(Me(Me.tableModelPortfolioFundList.NAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message names the NAV column and the ModelPortfolioFundList table.
                        ' The original cast error is attached as the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'ModelPortfolioFundList' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing a Decimal stores a real value. After this write, DataRow.IsNull on
                    ' NAVColumn returns False, and the getter no longer throws.
                    Me(Me.tableModelPortfolioFundList.NAVColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
