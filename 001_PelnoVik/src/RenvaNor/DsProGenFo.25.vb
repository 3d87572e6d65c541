' Gives typed access to the cells of two tables held by the DsProGenFo DataSet, through two nested
' row classes, FoDORDAVIOTransactionTrnRow and FoDORDAVIOTransactionTrnHstRow. Each row's
' constructor casts its owning DataTable to the matching typed table once and keeps it in a field.
' Every property then indexes the row with one of that table's DataColumn objects. A getter
' converts the stored object to the property's CLR type with CType, and a setter passes the value
' to the DataRow indexer, which checks and stores it. Option Strict Off lets callers assign values
' of other types, which VB converts at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FoDORDAVIOTransactionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the table that owns this row, assigned only in the constructor.
            ''' Every property takes its DataColumn from here, so each access indexes by column
            ''' object rather than by column name, and always reads the columns of the table the row
            ''' was built for.
            ''' </summary>
            Private tableFoDORDAVIOTransactionTrn As FoDORDAVIOTransactionTrnDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, whose constructor is not
            ''' public. Rows of this class are therefore created by their owning table, for example
            ''' through NewRow, and not with New in outside code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the table carried by the builder.
                ' Me.Table is only available after this call, so the cast on the next line has to
                ' come after it.
                MyBase.New(rb)
                ' CType throws InvalidCastException if the builder's table is not a
                ' FoDORDAVIOTransactionTrnDataTable. Because of this check, a row of this class is
                ' always bound to that typed table, and the field is set before any property can
                ' run.
                Me.tableFoDORDAVIOTransactionTrn = CType(Me.Table,FoDORDAVIOTransactionTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' String properties such as this one return the stored string reference unchanged. The
            ''' DataRow indexer writes to the current version of a row that is not being edited, and
            ''' to the proposed version between BeginEdit and EndEdit or CancelEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    ' The getter does no null test. CType cannot turn DBNull into a String, so
                    ' reading an empty cell throws InvalidCastException. When the column may be
                    ' empty, check the row's IsNull for this column before reading it.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTempTrnIDColumn),String)
                End Get
                Set
                    ' Setting raises the table's ColumnChanging and ColumnChanged events. For a
                    ' row already in the table with RowState Unchanged, the state becomes
                    ' Modified. If the table defines a unique constraint on this column and
                    ' EnforceConstraints is on, a duplicate value throws ConstraintException here.
                    Me(Me.tableFoDORDAVIOTransactionTrn.qTempTrnIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger step over these accessors when Just
            ''' My Code is on. To see a bad value, break in the caller, because stepping into the
            ''' property will not stop inside it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBatchID() As String
                Get
                    ' Comparing the returned string with = or String.Equals is case-sensitive and
                    ' ordinal by default. DataTable.Select, row filters and constraints follow the
                    ' table's CaseSensitive setting instead, so the same two values can match in
                    ' one place and not in the other.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qBatchIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrn.qBatchIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If the column has a MaxLength, assigning a longer string throws ArgumentException
            ''' rather than truncating it. For example, a MaxLength of 10 rejects an 11-character
            ''' value.
            ''' </summary>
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
            
            ''' <summary>
            ''' Strings are stored exactly as given, with no trimming and no change of case. As a
            ''' result, " ABC" and "ABC" are different cell values for lookups and for any unique
            ''' constraint.
            ''' </summary>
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
            ''' Short property. Under Option Strict Off a caller may assign an Integer here, and VB
            ''' narrows it at run time. For example, 70000 is outside Short's range of -32768 to
            ''' 32767, so it throws OverflowException before the setter runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' CType to Short goes through the VB runtime conversion. A cell that holds a
                    ' wider integer or a numeric string still converts if the value fits, but a
                    ' stored 40000 would throw OverflowException here.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTranMethodColumn),Short)
                End Get
                Set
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
            
            ''' <summary>
            ''' Nothing in this row class stops two rows from holding the same value in this column.
            ''' Duplicates are rejected only if the table itself has a UniqueConstraint or primary
            ''' key on it.
            ''' </summary>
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
            ''' Date properties convert the cell with CType to Date, which for a DateTime column
            ''' simply unboxes it. A DBNull cell throws InvalidCastException instead of returning
            ''' the default Date value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.AccDateColumn),Date)
                End Get
                Set
                    ' The stored DateTime keeps its time of day. To compare two of these dates by
                    ' calendar day only, compare the .Date of each so the time part is dropped.
                    Me(Me.tableFoDORDAVIOTransactionTrn.AccDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' Subtracting one Date property from another gives a TimeSpan. For example,
                    ' midnight minus midnight two days earlier gives exactly 2.0 days, but if the
                    ' later value carries a stray 12:00 time part the result is 2.5 days.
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
            ''' The row never checks this String against other columns such as CorpExSettCurrency or
            ''' CurrencyPair. Each currency-like column is stored and read independently.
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
            ''' Decimal properties hold exact base-10 values of up to 28 or 29 significant digits.
            ''' When the column is Decimal, this CType returns the stored value unchanged, with no
            ''' rounding.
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
            ''' This property is a Double, unlike the Decimal amount properties. Multiplying it by a
            ''' Decimal such as UnitFaceValue makes VB widen the Decimal to Double, so the product
            ''' is binary floating point: 0.1D * 3.0 gives 0.30000000000000004. Convert with CDec
            ''' first when an exact result is needed, since CDec(0.1) * 3D gives 0.3D.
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
            ''' Assigning a Decimal to this Double property is a widening conversion in VB, so it
            ''' compiles even under Option Strict On. Digits beyond about 15 to 17 significant
            ''' figures can still be lost.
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
            ''' Assigning a Double to this Decimal property is a narrowing conversion. Option Strict
            ''' Off lets it compile and converts at run time, and the conversion throws
            ''' OverflowException for NaN, for infinity, and for magnitudes beyond about 7.9E28.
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
            
            ''' <summary>
            ''' The row computes and checks no relation between GrossProceed, NetProceed,
            ''' NetProceedFC and the fee or cost properties. Each value is stored exactly as the
            ''' caller supplies it.
            ''' </summary>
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
            ''' A Double cell can hold NaN or infinity, which this getter returns unchanged. Such a
            ''' value cannot be passed on to any of the Decimal properties without an
            ''' OverflowException.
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
            ''' Typed as Short rather than Boolean, so the row accepts any value in Short's range.
            ''' This class gives no meaning to particular values.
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
            ''' Under Option Strict Off, assigning a Boolean here converts True to -1 and False to
            ''' 0. Code that later tests this property for 1 would therefore not match a True
            ''' written this way.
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
            ''' Adding Decimal fee properties together keeps exact cents: 10.10D + 0.20D is exactly
            ''' 10.30D. A sum that passes Decimal.MaxValue throws OverflowException rather than
            ''' wrapping around.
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
            ''' Stored with no link to SettCurrency. Any agreement between the two columns is left
            ''' to the caller.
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
            ''' Another Double among Decimal amounts. Mixing this value with Decimal properties
            ''' follows the same widening to Double described at TranPrice.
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
                    ' Comparing two Dates with = compares the full tick count. Two cells on the
                    ' same day but at different times are therefore not equal.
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
            ''' Typed String, unlike the Short RolloverFlag and IslamicFlag. Under Option Strict
            ''' Off, assigning the number 1 stores the string "1", and comparing "1" = 1 converts
            ''' the string to a number, so the test succeeds.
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
            ''' Writing text here is an ordinary column change. It does not set the DataRow's
            ''' RowError or column errors, so HasErrors and GetErrors do not reflect it.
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
            ''' Integer property. If the cell held a Double, CType to Integer would round with
            ''' banker's rounding, turning 2.5 into 2 and 3.5 into 4. A column stored as Int32
            ''' returns its value exactly.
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
            ''' Last typed property of FoDORDAVIOTransactionTrnRow. It follows the same pattern, so
            ''' it throws on DBNull and can raise events and constraint checks when set.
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
            ''' Same construction path as FoDORDAVIOTransactionTrnRow, but this constructor binds
            ''' the row to FoDORDAVIOTransactionTrnHstDataTable. The two row classes share only
            ''' DataRow as a base, so one cannot be cast to the other. Copy values one property at a
            ''' time, or use the target table's ImportRow, which matches columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Me.Table is filled in by this base call. The typed cast on the next line depends
                ' on it.
                MyBase.New(rb)
                ' Caches the typed table in tableFoDORDAVIOTransactionTrnHst, and every property
                ' below reads its DataColumn from that field. A table of another type makes the
                ' cast throw InvalidCastException.
                Me.tableFoDORDAVIOTransactionTrnHst = CType(Me.Table,FoDORDAVIOTransactionTrnHstDataTable)
            End Sub
            
            ''' <summary>
            ''' This column appears here but not in FoDORDAVIOTransactionTrnRow. The properties
            ''' after it repeat qTempTrnID through qUniqueRef of that class with the same CLR types.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' As with the Date properties of the other row class, an empty cell throws
                    ' InvalidCastException. The returned value keeps any time-of-day part it was
                    ' stored with.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.HistoryDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    ' This getter uses its own table's column object, not the one from
                    ' FoDORDAVIOTransactionTrnDataTable. Even though the property names match,
                    ' values never flow between the two tables through these properties.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qTempTrnIDColumn),String)
                End Get
                Set
                    ' Changing this value on a row already in the table marks it Modified there,
                    ' but it leaves any row with the same value in
                    ' FoDORDAVIOTransactionTrnDataTable untouched.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' Same Short conversion as qTranMethod in the other row class. For example, an
                    ' Integer of 40000 assigned under Option Strict Off throws OverflowException
                    ' before the value reaches the row.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUniqueRef() As String
                Get
                    ' Any uniqueness of this value here depends only on constraints of
                    ' FoDORDAVIOTransactionTrnHstDataTable. The same value may legitimately appear
                    ' in several rows if the table defines none.
                    Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qUniqueRefColumn),String)
                End Get
                Set
                    ' Setting this value runs the same indexer checks as every setter: column
                    ' events, MaxLength, constraints and row state. A failure leaves the cell at
                    ' its old value.
                    Me(Me.tableFoDORDAVIOTransactionTrnHst.qUniqueRefColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
