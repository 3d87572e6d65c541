' Typed DataSet row classes that give named, typed access to the cells of two tables: a
' transaction table and a history table. Each row saves its owning typed table once, in its
' constructor. Every property then reads or writes one cell through the DataRow indexer, keyed by
' that table's DataColumn object, so System.Data supplies all validation, change tracking and
' events. Getters convert the stored Object with CType, so a DBNull cell throws instead of giving
' a default value. The history row repeats the first nine transaction properties with the same
' names and types, and adds HistoryDate before them.
Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Row type for the transaction table. Its constructor is Friend and needs a
        ''' DataRowBuilder, so callers never create it with New. Instances come from the owning
        ''' table, for example through its Rows collection, and each one is bound to that table for
        ''' life.
        ''' </summary>
        Public Class FoDORDAVIOTransactionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Set once in the constructor and read by every property below. It supplies the
            ''' DataColumn objects used as indexer keys. Passing the column object, rather than a
            ''' column name, skips the name search on each access and cannot hit a typo in a string
            ''' key.
            ''' </summary>
            Private tableFoDORDAVIOTransactionTrn As FoDORDAVIOTransactionTrnDataTable
            
            ''' <summary>
            ''' MyBase.New must run before the cast below, because Me.Table only exists once the
            ''' base DataRow has been tied to the builder's table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' CType throws InvalidCastException if the builder belongs to any table other than
                ' FoDORDAVIOTransactionTrnDataTable. This row type therefore only works on that table.
                Me.tableFoDORDAVIOTransactionTrn = CType(Me.Table,FoDORDAVIOTransactionTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' Reading through the indexer returns the default version of the cell. That is the
            ''' proposed value while BeginEdit is open, and the current value otherwise. After an
            ''' edit and before AcceptChanges, the original value can only be read through the
            ''' indexer overload that takes DataRowVersion.Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    ' If the cell holds DBNull.Value, CType raises InvalidCastException rather
                    ' than returning Nothing or an empty string. A caller that may meet an empty
                    ' cell should test IsNull with this same column object before reading.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTempTrnIDColumn),String)
                End Get
                Set
                    ' Assigning through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events, checks the column's constraints, and marks an
                    ' Unchanged attached row as Modified. On a Deleted row it throws
                    ' DeletedRowInaccessibleException. For a String column, a value longer than
                    ' the column's MaxLength is rejected with an ArgumentException.
                    Me(Me.tableFoDORDAVIOTransactionTrn.qTempTrnIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same String cell access as qTempTrnID, keyed by its own column. Many rows may hold
            ''' the same value here, since this property does no uniqueness check. Any such rule
            ''' would come from constraints on the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBatchID() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qBatchIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qBatchIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType from Object to Short goes through the Visual Basic conversion routines. A
            ''' stored value of another numeric type, or a numeric string, is therefore converted. A
            ''' value outside -32768 to 32767, such as an Integer 40000, throws OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTranMethodColumn),Short)
                End Get
                Set
                    ' The Short is boxed as Int16 before the indexer sees it. If the column's
                    ' DataType were different, DataColumn would try to convert it and throw
                    ' ArgumentException when it cannot.
                    Me(Me.tableFoDORDAVIOTransactionTrn.qTranMethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUniqueRef() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qUniqueRefColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qUniqueRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Visual Basic Date is System.DateTime, a value type. A DBNull cell therefore cannot
            ''' come back as Nothing or as the minimum date: the cast throws, so a missing date
            ''' shows up as an exception rather than as January 1 of year 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each date property is stored separately. Nothing here requires TradeDate to come
            ''' before SettleDate or MaturityDate, so any ordering between them must be checked by
            ''' the code that fills the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.SettleDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Free-text currency code. The setter checks no format or length beyond the column's
            ''' own MaxLength, so casing and padding stay exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Money values in this row use Decimal, which keeps base-10 fractions exact. For
            ''' example, 0.1 + 0.2 gives exactly 0.3 as Decimal, while the same sum in the Double
            ''' properties gives 0.30000000000000004.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Prices and rates here are Double. In Visual Basic, a Decimal times a Double yields a
            ''' Double. So TranPrice * UnitFaceValue loses Decimal exactness unless TranPrice is
            ''' first converted with CDec.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Another Double rate. Convert it with CDec before multiplying it by a Decimal amount
            ''' such as NetProceed, or the product becomes Double and may round.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each proceeds property is independent storage. Setting GrossProceed does not
            ''' recompute NetProceed or NetProceedFC. The row keeps exactly what each setter was
            ''' given until it is overwritten.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.GrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.GrossProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetProceedFC() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The two sale-cost properties are stored side by side, and no conversion links them.
            ''' If one should equal the other times ExchgRateSF, that must be computed by the caller
            ''' before both are assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SaleCostFC() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SaleCostSC() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String identifier kept as text. Leading zeros and padding are preserved exactly,
            ''' where a numeric column would drop them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyParcelID() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.BuyParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.BuyParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double like the other rates. Exact equality tests on values read back here can fail
            ''' after arithmetic, so compare them with a tolerance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YieldRate() As Double
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.YieldRateColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.YieldRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal, so it can be added to GrossProceed exactly. For example, 1000.10 plus 0.05
            ''' gives 1000.15 with no binary rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccInt() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.AccIntColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.AccIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property InterestToMaturity() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.InterestToMaturityColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.InterestToMaturityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Flag held as Short rather than Boolean. The setter accepts any value in the Short
            ''' range, and this code enforces no 0/1 rule. If it is tested with CBool, every nonzero
            ''' value, including 2, reads as True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RolloverFlag() As Short
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.RolloverFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.RolloverFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Short flag pattern as RolloverFlag, with the same range and conversion rules on
            ''' read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.IslamicFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.IslamicFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The five expense properties from here to ExpOtherFee are separate Decimal cells. The
            ''' row keeps no total of them, so a caller needing the sum must add all five itself.
            ''' Each read throws on DBNull, so every one must be filled, or tested with IsNull,
            ''' first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpBrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpBrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExpBrokerageFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExpClearingFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpStampDuty() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpStampDutyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExpStampDutyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpTax() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExpTaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpOtherFee() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpOtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExpOtherFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The CorpEx amounts are Decimal like the other money values and are not derived from
            ''' the expense fields. Assigning one never changes another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CorpExIncome() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.CorpExIncomeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CorpExTax() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.CorpExTaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CorpExFee() As Decimal
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.CorpExFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A separate currency cell from SettCurrency. The two may differ, and nothing here
            ''' reconciles them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CorpExSettCurrency() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExSettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.CorpExSettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherRef() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.OtherRefColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.OtherRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double like TranPrice. The same CDec rule applies when this is combined with Decimal
            ''' amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExercisePrice() As Double
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExercisePriceColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExercisePriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each of these Date properties, down to NCD, unboxes a DateTime and throws on DBNull.
            ''' Optional dates therefore need an IsNull check before they are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExerciseDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExerciseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ExerciseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CallDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CallDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.CallDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.LCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String cell with no link to qStockCode. Setting it does not change the stock code
            ''' the row reports.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewStockCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NewStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.NewStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as one String. No format, separator or length is checked here beyond the
            ''' column's MaxLength.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurrencyPair() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CurrencyPairColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.CurrencyPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike RolloverFlag and IslamicFlag, this flag is a String. Comparisons on it are
            ''' text comparisons, so "1" and " 1" are different values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UploadFlag() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.UploadFlagColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.UploadFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String cells. A getter throws on DBNull, so an empty error or result should be
            ''' tested with IsNull rather than compared with an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ErrDesc() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ErrDescColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ErrDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValidationResult() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ValidationResultColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.ValidationResultColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FileCategory() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.FileCategoryColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.FileCategoryColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer, so it covers -2147483648 to 2147483647. CType from Object converts other
            ''' numeric types but throws OverflowException beyond that range. Uniqueness is not
            ''' checked here; a unique constraint on the table would raise ConstraintException from
            ''' the setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecordSeq() As Integer
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.RecordSeqColumn),Integer)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.RecordSeqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last String cell of the transaction row, accessed in the same way as the other
            ''' q-prefixed text properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qAssetAccTypeColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoDORDAVIOTransactionTrnHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend, like the transaction row's constructor, so only the history table creates
            ''' these rows through its builder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder belongs to any table other than
                ' FoDORDAVIOTransactionTrnHstDataTable.
                Me.tableFoDORDAVIOTransactionTrnHst = CType(Me.Table,FoDORDAVIOTransactionTrnHstDataTable)
            End Sub
            
            ''' <summary>
            ''' Date value type, so reading it throws on DBNull in the same way as the transaction
            ''' row's dates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The history properties from here on match the transaction row's first nine in name
            ''' and type. Copying one row to the other property by property therefore needs no
            ''' conversion. A DBNull source cell, however, throws on read, so copying through
            ''' ItemArray or the indexer carries nulls across instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qTempTrnIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qTempTrnIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBatchID() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qBatchIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qBatchIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Also Short, so a value read from the transaction row's qTranMethod can be assigned
            ''' here directly. The same -32768 to 32767 range and OverflowException on conversion
            ''' apply.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qTranMethodColumn),Short)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qTranMethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter does no uniqueness check, so the same reference may appear on several
            ''' history rows unless the table itself defines a constraint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUniqueRef() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qUniqueRefColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qUniqueRefColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
