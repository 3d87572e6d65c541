' Typed row classes that expose each cell of a data row as a typed property, reading and writing
' through the column objects held by the owning typed table. The getters hand the boxed cell value
' to CType. Most have no null guard, so a DBNull cell surfaces as a plain InvalidCastException.
' Four getters (branch, FundCurrency, StockCurrency and DenomPrice) catch that exception and
' rethrow it as a StrongTypingException that names the column. The Is…Null and Set…Null pairs let
' callers test for DBNull before reading, or store it, without ever casting. Option Strict Off
' allows the CType calls below to use late-bound runtime conversion.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GenerateEODTransactionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes address the cell by its DataColumn object rather than by column name,
        ''' so renaming the column in the table schema does not break this lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                ' CType converts the boxed cell to Decimal. A DBNull cell cannot convert, so it
                ' throws InvalidCastException, and no null check exists for this column. Reading a
                ' row that has been deleted makes the DataRow indexer throw before the cast runs.
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn),Decimal)
            End Get
            Set
                ' Assigning through the row indexer raises the table's column-changing and
                ' column-changed events. It also applies the column's own checks, such as
                ' read-only status or a null-disallowed setting, so an invalid value throws here
                ' and the cell is not updated.
                Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianFeeCC and CustodianFeeFC are separate columns. Writing one never updates the
        ''' other, so a caller that changes a fee must set both values itself if they are meant to
        ''' agree.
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
        
        ''' <summary>
        ''' For a String column, a DBNull cell does not read back as Nothing or an empty string:
        ''' CType(DBNull, String) throws InvalidCastException, so callers must be sure the cell is
        ''' populated before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other unguarded String properties, this returns whatever text is stored,
        ''' without trimming or validation, and fails on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short-typed flag. CType uses runtime conversion under Option Strict Off, so a stored
        ''' value of 1 reads as 1. A value outside the Short range, for example 40000 held by a
        ''' wider column, would throw OverflowException rather than wrap.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent Short column. No code here links it to SettFlag or keeps the two flags
        ''' consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String property: a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds an identifier as text, so comparisons on it are string comparisons: "0010" and
        ''' "10" are different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String property, read and written the same way as qMasterID.
        ''' </summary>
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
        
        ''' <summary>
        ''' Date is a value type, so this getter cannot return Nothing for an empty cell: DBNull
        ''' throws InvalidCastException. Any time-of-day part stored in the cell is returned
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Date column. Nothing here orders it against PurchaseDate or ProcessDate; any
        ''' relation between the dates must be kept by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Date column; the value is stored and returned as written, including any time
        ''' component.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CrossTrade and ContraTrade are separate Short columns, read and written independently;
        ''' setting one does not clear or change the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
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
        
        ''' <summary>
        ''' Unguarded Date column. Reading it when the cell is DBNull throws InvalidCastException.
        ''' </summary>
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
        
        ''' <summary>
        ''' Independent Date column. Nothing in this class ties it to LCD or checks their order.
        ''' </summary>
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
        
        ''' <summary>
        ''' ParcelID and SellParcelID are independent String columns. Neither is checked against the
        ''' other when set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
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
        
        ''' <summary>
        ''' Integer flag. CType converts the stored value at run time, so a value that fits reads
        ''' unchanged and a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer status column with no guard. Any Integer can be written, since no range of
        ''' allowed codes is enforced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String column, stored and returned as given.
        ''' </summary>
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
        
        ''' <summary>
        ''' Although the name suggests a valuation, the column holds an Integer, read and written
        ''' like the other Integer flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTrnAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String rather than a Boolean flag. Callers compare its text, so the stored spelling
        ''' and casing matter.
        ''' </summary>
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
        
        ''' <summary>
        ''' Also a String-typed flag. Its text is not converted to or checked against any Boolean
        ''' value here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZeroRatePriceOK() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String column; no set of allowed method values is enforced on write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column, converted like SettFlag; a DBNull cell throws InvalidCastException on
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecalcTran() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rate is a Double and the related amount is a Decimal, and neither is computed from
        ''' the other. Setting the rate to 0.05 leaves UPFrCharAmt unchanged until the caller writes
        ''' it too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharRate() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. Decimal holds values such as 0.10 exactly, whereas the Double rate
        ''' columns hold binary approximations.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharAmt() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent Decimal column. It is not derived from UPFrCharAmt in this class.
        ''' </summary>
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
        
        ''' <summary>
        ''' BaseCommRate (Double) and BaseCommAmt (Decimal) are stored side by side. Nothing here
        ''' recalculates the amount when the rate changes.
        ''' </summary>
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
        
        ''' <summary>
        ''' Separate Decimal column. It has no link to BaseCommAmt or TotalComm inside this row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal column; a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceFee() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column read with CType, so an integer value stored in the cell would convert to
        ''' Double on read. DBNull throws InvalidCastException.
        ''' </summary>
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
        
        ''' <summary>
        ''' Unguarded String column, returned as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalComm is a stored value, not a computed sum. If BaseCommAmt is 10 and CpgCommAmt is
        ''' 5, TotalComm stays whatever was last written until a caller sets it to 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalComm() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DealerKeyInDate/DealerKeyInBy and KeyInDate/KeyInBy form two separate date-and-user
        ''' pairs. Writing one pair does not fill in the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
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
        
        ''' <summary>
        ''' Unguarded Date column; it is not set automatically when the row changes.
        ''' </summary>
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
        
        ''' <summary>
        ''' Unguarded String column, written by callers alongside KeyInDate.
        ''' </summary>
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
        
        ''' <summary>
        ''' Unlike the properties above, this getter turns a DBNull read into a
        ''' StrongTypingException that names the column and table. The IsbranchNull check avoids the
        ''' exception entirely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    ' When the cell holds DBNull, CType throws InvalidCastException, which the
                    ' Catch below intercepts.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' conversion detail is not lost when the exception is rethrown.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter is not guarded. Writing a String stores it directly, and
                ' SetbranchNull is the way to store DBNull.
                Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter: a DBNull cell becomes a StrongTypingException naming
        ''' FundCurrency. Callers can test IsFundCurrencyNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two string literals joined with &, so the full
                    ' text reads as one sentence ending in "DBNull.".
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODTransaction' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as FundCurrency, applied to the StockCurrency column. Nothing here
        ''' compares the two currencies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODTransaction' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Double getter. A stored 12.5 returns 12.5, while a DBNull cell raises
        ''' StrongTypingException instead of a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DenomPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers check for DBNull in the Remarks cell without triggering any cast exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            ' Convert.DBNull is the same object as DBNull.Value, so this marks the cell as
            ' database-null rather than storing an empty string.
            Me(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the StockName cell, in the same form as IsRemarksNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' Stores DBNull in the StockName cell; the column must allow nulls or the indexer
            ' assignment throws.
            Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            ' Returns True when the branch cell is DBNull, which is exactly the case in which the
            ' branch getter would throw StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            ' After this call, IsbranchNull returns True, and reading branch throws until a String
            ' is assigned again.
            Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            ' Testing this before reading FundCurrency avoids the StrongTypingException path.
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            ' Stores DBNull in the FundCurrency cell through the same indexer, so column-change
            ' events fire as for an ordinary write.
            Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            ' Null test that pairs with the guarded StockCurrency getter.
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' Clears StockCurrency to DBNull; any later read of StockCurrency throws
            ' StrongTypingException.
            Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDenomPriceNull() As Boolean
            ' DenomPrice is a Double and cannot hold Nothing, so this check is the only way to
            ' detect an empty cell without handling an exception.
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDenomPriceNull()
            ' Writes DBNull rather than 0, so IsDenomPriceNull can tell an unset price apart from
            ' a real zero price.
            Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor that takes the DataRowBuilder supplied by the table. Code outside
        ''' this assembly gets rows from the table rather than constructing them directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base DataRow constructor has to run first, because it binds this row to its
            ' table; Me.Table is not available before that.
            MyBase.New(rb)
            ' Caches the owning table as its typed class, so every property can reach its column
            ' objects directly. If the row belonged to any other table type, this cast would throw
            ' InvalidCastException.
            Me.tableSELDALIX_GenerateEODHoldingPosition = CType(Me.Table,SELDALIX_GenerateEODHoldingPositionDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded Date column: a DBNull cell throws InvalidCastException on read, and any time
        ''' component is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String column read through the cached typed table. It fails on DBNull like the
        ''' other unguarded text properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qFundCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
