' Gives typed access to the columns of two row types inside the DsProGenBo dataset, so report code
' can read and write position transaction fields and position master history fields as Short,
' Integer, Double, Decimal, Date or String instead of Object. Every property reads or writes
' through the DataRow indexer, keyed by a DataColumn taken from the row's own typed table
' reference. Each getter converts the stored Object with CType. Neither row checks for DBNull
' before converting, so callers must know a field holds a value before reading it. The history
' row's constructor caches its table once, and all of its accessors then depend on that cached
' reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class LorvoVexPositionTrnRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' CrossTrade, ContraTrade and RecalcTran are the Short columns of this row. The getter's
        ''' CType applies the Visual Basic conversion rules to the stored Object, so a stored number
        ''' outside the Short range of −32768 to 32767, such as 40000, raises OverflowException
        ''' instead of wrapping to a negative value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                ' Reading a column that holds DBNull throws InvalidCastException here, because
                ' CType has no conversion from DBNull to Short. When the value may be missing,
                ' test the field with the row's IsNull method before calling this getter.
                Return CType(Me(Me.tableLorvoVexPositionTrn.CrossTradeColumn),Short)
            End Get
            Set
                ' The assignment goes through the DataRow indexer, which raises the table's
                ' ColumnChanging and ColumnChanged events and checks the column's constraints.
                ' Outside BeginEdit the change takes effect at once; inside it the value stays
                ' proposed until EndEdit or is dropped by CancelEdit.
                Me(Me.tableLorvoVexPositionTrn.CrossTradeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this accessor when Just My
        ''' Code is enabled, so a breakpoint placed inside the getter or setter is not hit; break at
        ''' the caller instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                ' A missing value throws rather than returning 0, so a 0 returned by this getter
                ' always means a stored zero, never an absent flag.
                Return CType(Me(Me.tableLorvoVexPositionTrn.ContraTradeColumn),Short)
            End Get
            Set
                ' The setter accepts only a Short. Under Option Strict Off, an Integer argument is
                ' narrowed implicitly at the call site, so a mismatched type compiles without any
                ' warning.
                Me(Me.tableLorvoVexPositionTrn.ContraTradeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' LCD and NCD come back as Date, which is System.DateTime. A DBNull field throws
                ' InvalidCastException rather than yielding Date.MinValue, so a blank date has to
                ' be detected with IsNull before this getter is used.
                Return CType(Me(Me.tableLorvoVexPositionTrn.LCDColumn),Date)
            End Get
            Set
                ' The setter does not remove the time of day from the value, so a date written
                ' with a time part keeps it. Code comparing these fields by calendar day must
                ' strip the time itself, for example with DateTime's Date property.
                Me(Me.tableLorvoVexPositionTrn.LCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                ' NCD is converted the same way as LCD. Nothing in these accessors enforces an
                ' order between the two dates, so a row can hold an NCD earlier than its LCD
                ' unless a column constraint or calling code prevents it.
                Return CType(Me(Me.tableLorvoVexPositionTrn.NCDColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.NCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' Of all the properties on the two rows, ParcelID is the only name both row types
                ' share. Because CType from DBNull to String throws, any match of a transaction
                ' row to a history row on this field needs a non-null ParcelID on both sides
                ' first.
                Return CType(Me(Me.tableLorvoVexPositionTrn.ParcelIDColumn),String)
            End Get
            Set
                ' No length or format check happens in this setter. Any limit comes from the
                ' column's MaxLength, which the DataRow indexer enforces when the value is set.
                Me(Me.tableLorvoVexPositionTrn.ParcelIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellParcelID() As String
            Get
                ' SellParcelID has the same String type as ParcelID, so a value read from one can
                ' be assigned to the other directly. The getter still throws InvalidCastException
                ' on DBNull, which matters for rows where this field was never filled.
                Return CType(Me(Me.tableLorvoVexPositionTrn.SellParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.SellParcelIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                ' CshRollOverFlag and ShortSellStatus are Integer, whereas CrossTrade, ContraTrade
                ' and RecalcTran are Short. Assigning one of these Integer flags to a Short
                ' property compiles silently under Option Strict Off, so the narrowing is easy to
                ' miss.
                Return CType(Me(Me.tableLorvoVexPositionTrn.CshRollOverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                ' Neither side of this property checks a range or a set of allowed values. Any
                ' integer the column accepts round-trips unchanged; for example, −1 written here
                ' is read back as −1.
                Return CType(Me(Me.tableLorvoVexPositionTrn.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ShortSellStatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                ' qInvType, BCC, ParcelAveFlag, ZeroRatePriceOK and ValMethod are all held as
                ' String, so code testing them compares text rather than numbers. A DBNull in any
                ' of them throws on read instead of giving an empty string.
                Return CType(Me(Me.tableLorvoVexPositionTrn.qInvTypeColumn),String)
            End Get
            Set
                ' The setter neither trims nor changes case, so " A" and "A" are stored as
                ' different values and later compare as unequal.
                Me(Me.tableLorvoVexPositionTrn.qInvTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.BCCColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.BCCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTrnAccruedValuation() As Integer
            Get
                ' This column is Integer, unlike the Decimal amount columns of this row, so the
                ' getter yields only whole numbers.
                Return CType(Me(Me.tableLorvoVexPositionTrn.CshTrnAccruedValuationColumn),Integer)
            End Get
            Set
                ' Under Option Strict Off a caller may pass a Double here, and Visual Basic
                ' narrows it with banker's rounding: 2.5 is stored as 2 and 3.5 as 4, so the
                ' fraction is lost before the row sees it.
                Me(Me.tableLorvoVexPositionTrn.CshTrnAccruedValuationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelAveFlag() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.ParcelAveFlagColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ParcelAveFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZeroRatePriceOK() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.ZeroRatePriceOKColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ZeroRatePriceOKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ValMethodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecalcTran() As Short
            Get
                ' RecalcTran uses the same Short conversion as CrossTrade, so it cannot carry a
                ' value above 32767 copied from one of the Integer flags on this row.
                Return CType(Me(Me.tableLorvoVexPositionTrn.RecalcTranColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.RecalcTranColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharRate() As Double
            Get
                ' The rates on this row (UPFrCharRate and BaseCommRate) are Double, while the
                ' amount columns are Decimal. In Visual Basic, Decimal times Double yields Double,
                ' so UPFrCharAmt * UPFrCharRate loses Decimal exactness. Convert the rate with
                ' CDec first; for example, CDec(0.015) * 1000D gives exactly 15.000.
                Return CType(Me(Me.tableLorvoVexPositionTrn.UPFrCharRateColumn),Double)
            End Get
            Set
                ' This setter accepts a NaN or infinite Double without complaint. Converting such
                ' a value later with CDec throws OverflowException, so the problem appears only
                ' where the rate is used.
                Me(Me.tableLorvoVexPositionTrn.UPFrCharRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharAmt() As Decimal
            Get
                ' Decimal keeps base-10 amounts exact, so a sum of several amounts such as 0.10 +
                ' 0.20 gives exactly 0.30, which a Double would not.
                Return CType(Me(Me.tableLorvoVexPositionTrn.UPFrCharAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.UPFrCharAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                ' When this rate is combined with BaseCommAmt, the same Double-to-Decimal caution
                ' applies as for UPFrCharRate.
                Return CType(Me(Me.tableLorvoVexPositionTrn.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.BaseCommRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                ' A DBNull amount throws on read rather than counting as zero. A total built from
                ' several of these amount properties therefore fails as a whole if any one is
                ' missing, so guard each with IsNull.
                Return CType(Me(Me.tableLorvoVexPositionTrn.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceFee() As Decimal
            Get
                ' ServiceFee is read with the same unguarded Decimal conversion as the other
                ' amounts, so the IsNull guard described above applies here too.
                Return CType(Me(Me.tableLorvoVexPositionTrn.ServiceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ServiceFeeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ReleaseControlColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWM() As Double
            Get
                ' HWM is Double. Comparing it with a Decimal amount converts the Decimal to Double
                ' under Visual Basic widening rules, so the comparison is made in binary floating
                ' point.
                Return CType(Me(Me.tableLorvoVexPositionTrn.HWMColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.HWMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qAgentCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                ' Nothing here links the key-in pairs (DealerKeyInDate with DealerKeyInBy,
                ' KeyInDate with KeyInBy). Setting DealerKeyInDate leaves DealerKeyInBy unchanged,
                ' so an update that needs both must write both.
                Return CType(Me(Me.tableLorvoVexPositionTrn.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' This setter does not stamp the current time itself. The caller supplies the
                ' value, for example DateTime.Now, and its time part is kept as given.
                Return CType(Me(Me.tableLorvoVexPositionTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexPositionMstHstRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can call it. It takes a
        ''' DataRowBuilder, which the DataTable supplies when it creates a row through NewRow, so
        ''' other code gets instances from the table instead of constructing them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor must run first because it attaches the row to its table.
            ' Me.Table has a value only after it returns, and the cast below depends on that.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row's table is not a
            ' LorvoVexPositionMstHstDataTable. Caching the result spares each accessor a repeated
            ' cast.
            Me.tableLorvoVexPositionMstHst = CType(Me.Table,LorvoVexPositionMstHstDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' This flag is an Integer here, while the flags on LorvoVexPositionTrnRow are Short,
                ' Integer or String. Values cannot be compared across the two rows without
                ' converting.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qMasterFlagColumn),Integer)
            End Get
            Set
                ' The setter takes an Integer, so a Short flag from LorvoVexPositionTrnRow widens
                ' here implicitly without loss; for example, a RecalcTran of 3 is stored as 3.
                Me(Me.tableLorvoVexPositionMstHst.qMasterFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' The column comes from the table reference cached by the constructor. A DBNull
                ' history date throws InvalidCastException, as every getter on these two rows does
                ' for a null field.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qMasterIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qProductTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' PurchaseDate, MarketValueDate and MaturityDate are converted independently, and
                ' no check here keeps MaturityDate after PurchaseDate. Day counts derived from
                ' them, such as (MaturityDate - PurchaseDate).Days, can therefore come out
                ' negative when the data is inconsistent.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MarketValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MaturityDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' qFundCode and qStockCode are plain Strings with no case or length handling in
                ' these accessors, so lookups on them are only as exact as the text stored.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' This property has the same column name as LorvoVexPositionTrnRow.ParcelID but
                ' reads from this row's own table. The two are separate columns, and a DBNull in
                ' either throws on read.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ParcelIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' UnitFaceValue is Decimal, so multiplying it by a Decimal quantity stays exact.
                ' Multiplying it by ExchgRate turns the result into Double unless the rate is
                ' wrapped in CDec.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC and CostFC, like the MarketValue pair below, are two Decimal columns that
                ' these accessors do not link: setting one does not update the other.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DevCostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is compared as text, and a DBNull status throws on read rather than
                ' returning an empty string.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BookValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' BookValue1Int is Decimal despite its name, so the getter returns any fractional
                ' part unchanged; for example, 12.34 stays 12.34.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BookValue1IntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                ' MarketValueSC and MarketValueFC are stored independently; neither accessor
                ' recomputes one from the other or from ExchgRate.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                ' LastMarketValue is a separate Decimal column; writing MarketValueSC or
                ' MarketValueFC does not copy anything into it.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.LastMarketValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' ExchgRate is Double, while the SC and FC values are Decimal. CostFC / ExchgRate
                ' with a rate of 0 evaluates in Double and yields infinity rather than an error,
                ' whereas CostFC / CDec(ExchgRate) throws DivideByZeroException, so check for a
                ' zero rate before dividing.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ExchgRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' UnrealisedGainsStock is a Decimal amount, while DRGainsStock and CRGainsStock
                ' beside it are Strings. The three are separate columns, and this code derives
                ' none of them from another.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' This property follows the same layout as the stock group: a Decimal amount with
                ' two String columns, DRGainsExchg and CRGainsExchg, each read and written
                ' independently.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                ' TIncome, TRealisedGain, TRealisedGainFX and TUnrealisedGainsStock are Decimal
                ' totals stored as given. Nothing here sums them or checks them against the
                ' per-item gain columns; for example, TUnrealisedGainsStock need not equal
                ' UnrealisedGainsStock.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TIncomeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TRealisedGainColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                ' On a row whose RowState is Deleted, the indexer's read of the current version
                ' throws DeletedRowInaccessibleException. Deleted history rows therefore cannot be
                ' read through these properties; their values are reachable only through the
                ' indexer with DataRowVersion.Original.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                ' As with every setter on these rows, the value is boxed and handed to the
                ' indexer. Any conversion to the column's DataType and any constraint failure
                ' surface here as exceptions, not later.
                Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
