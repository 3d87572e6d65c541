' Gives typed, per-column access to two tables of the DsProGenBo dataset. One part adds null test
' and null set helpers to the settlement-transaction row. The other is the position-history row,
' whose properties read and write each column through a DataColumn object kept on the owning
' table, converting the stored Object with CType. Each accessor depends on the table reference
' that the row constructor caches, so that reference must be set before any property runs. The two
' row classes handle DBNull differently: the settlement helpers test for it or write it, while the
' position getters convert it and fail. With Option Strict Off, those conversions go through the
' Visual Basic runtime rather than plain unboxing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexSettTranRow
        Inherits DataRow
        
        ''' <summary>
        ''' Writes DBNull into the ContraTrade column so callers can clear it without naming the
        ''' column object. Because of the DebuggerNonUserCode attribute, the debugger steps over
        ''' this member and every other attributed member when Just My Code is on, so a failure
        ''' inside one of them shows at the caller's line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContraTradeNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. The assignment goes through
            ' the DataRow indexer, so column-changing and row-changing events fire. If the
            ' column's AllowDBNull is False, the assignment throws and the old value stays.
            Me(Me.tablepLorvoVexSettTran.ContraTradeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the LCD column for DBNull instead of converting it, so it does not throw on a
        ''' null. It returns True both for a value loaded as null and for a value cleared by
        ''' SetLCDNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLCDNull() As Boolean
            ' The column is passed as a DataColumn object taken from the cached table field, so no
            ' lookup by column name happens on each call.
            Return Me.IsNull(Me.tablepLorvoVexSettTran.LCDColumn)
        End Function
        
        ''' <summary>
        ''' Works as the pair of IsLCDNull. After this call succeeds, IsLCDNull returns True until
        ''' some code writes a non-null value to the same column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLCDNull()
            ' Between BeginEdit and EndEdit, the null goes into the row's proposed version and
            ' becomes current only at EndEdit. CancelEdit puts back the previous LCD value.
            Me(Me.tablepLorvoVexSettTran.LCDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as IsLCDNull for the NCD column. Test NCD before converting its
        ''' raw value, because CType from DBNull to a numeric or date type throws
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettTran.NCDColumn)
        End Function
        
        ''' <summary>
        ''' Clears NCD only. Each helper here touches exactly one column, so clearing several
        ''' related columns takes one call per column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNCDNull()
            Me(Me.tablepLorvoVexSettTran.NCDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. An empty string stored in ParcelID counts as a value, so
        ''' this returns False for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParcelIDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettTran.ParcelIDColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the table's ParcelID column object, so the table raises its usual
        ''' change events, just as it does for a write of a real value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParcelIDNull()
            Me(Me.tablepLorvoVexSettTran.ParcelIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A False result means only that CshRollOverFlag holds some value. Callers still read and
        ''' interpret the flag themselves.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCshRollOverFlagNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettTran.CshRollOverFlagColumn)
        End Function
        
        ''' <summary>
        ''' DBNull is a separate state from any stored flag value, such as zero or an empty string.
        ''' Only IsCshRollOverFlagNull tells a cleared flag apart from one that was set to such a
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCshRollOverFlagNull()
            Me(Me.tablepLorvoVexSettTran.CshRollOverFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ShortSellStatus. Like the other Is*Null helpers it is read-only, never
        ''' writes the row, and does not start an edit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShortSellStatusNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettTran.ShortSellStatusColumn)
        End Function
        
        ''' <summary>
        ''' Clears ShortSellStatus to DBNull. The call fails if the column's AllowDBNull is False,
        ''' so a column that must keep a value cannot be emptied this way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShortSellStatusNull()
            Me(Me.tablepLorvoVexSettTran.ShortSellStatusColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a date column, DBNull is the only "no date" state this test detects. A placeholder
        ''' Date value, such as Date.MinValue, counts as a real value here and returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDealerKeyInDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettTran.DealerKeyInDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears DealerKeyInDate. Afterwards IsDealerKeyInDateNull returns True, and a CType of
        ''' the raw value to Date would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDealerKeyInDateNull()
            Me(Me.tablepLorvoVexSettTran.DealerKeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for DealerKeyInBy. Like the other tests in this class, it reads the row's
        ''' current value through the cached column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDealerKeyInByNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettTran.DealerKeyInByColumn)
        End Function
        
        ''' <summary>
        ''' Clears DealerKeyInBy. It follows the same event and AllowDBNull rules as the other
        ''' Set*Null helpers in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDealerKeyInByNull()
            Me(Me.tablepLorvoVexSettTran.DealerKeyInByColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor, so rows of this type come from the owning
        ''' table's row-creation path. The Friend scope also keeps any direct construction inside
        ''' this assembly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table, so Me.Table is valid
            ' here. The cast raises InvalidCastException if the builder belongs to any other table
            ' type. This keeps every accessor below bound to
            ' pLorvoVexPositionMstHstSelectMstNProdDetailDataTable columns.
            Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer view of qMasterFlag. Under Option Strict Off, CType calls the runtime conversion
        ''' instead of a plain unbox, so a stored Long of 3 reads back as 3, while a stored value
        ''' outside the Integer range throws OverflowException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterFlagColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and handed to the DataRow, which converts it to the
                ' column's DataType. If that conversion fails, the DataRow throws
                ' ArgumentException and the old value stays.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No null check happens in this getter, so a DBNull HistoryDate throws
        ''' InvalidCastException. When the column may be empty, call IsNull with HistoryDateColumn
        ''' first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' If this column stores text instead of a Date, the runtime conversion parses it
                ' with the current culture. The same string can then give different dates on
                ' machines with different regional settings.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For DBNull, CType to String throws instead of returning Nothing or an empty string. A
        ''' non-string stored value comes back as its text form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the product-type text exactly as stored. Nothing in this class trims it, changes
        ''' its case, or checks it against a list of allowed values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any Date. This class enforces no order between PurchaseDate,
        ''' MarketValueDate and MaturityDate, so a maturity earlier than the purchase is stored
        ''' without complaint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write path as PurchaseDate. A DBNull MarketValueDate throws
        ''' InvalidCastException on read instead of giving a default date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gives a maturity for every row with no null-aware variant, so rows without a maturity
        ''' must carry a value in this column or callers must test IsNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the fund code exactly as stored, including any padding. Callers that compare
        ''' codes must trim the values themselves if the column holds fixed-width text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Works like qFundCode. The stock code is read and written as a plain string, with no
        ''' lookup or validation in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter passes the string straight to the indexer. Unlike the settlement row, this
        ''' class offers no SetParcelIDNull, so the only way to clear ParcelID is the raw indexer
        ''' with DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' pLorvoVexSettTranRow has IsParcelIDNull and SetParcelIDNull, so ParcelID can be
                ' DBNull there. If a DBNull ParcelID reaches this row, this getter throws
                ' InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ParcelIDColumn),String)
            End Get
            Set
                ' Writes only to this position row's ParcelID. The settlement row has a column
                ' with the same name, but the two rows hold separate values, and nothing here
                ' carries a change across.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column read through Conversions.ToDecimal, which keeps up to 28 to 29
        ''' significant digits. A face value such as 100.0001 reads back exactly, which a Double
        ''' would not guarantee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate stored columns. This class does not derive one from the
        ''' other, and it does not apply ExchgRate on read or write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A value written here does not change CostSC, DevCostFC or BookValue. Code that updates
        ''' one amount in a set must update the related amounts itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Decimal stored as given. No link to CostFC or to any other column is enforced by
        ''' this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text status read as stored. Comparisons against it in calling code are ordinary string
        ''' comparisons, so "A" and "a" count as different values unless the caller says otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are independent Decimal columns. Writing one leaves the
        ''' other unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite the suffix in its name, this column is read and written as Decimal, so any
        ''' fraction it holds is kept rather than rounded to an integer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Market value in its own column, separate from MarketValueFC. The two are not recomputed
        ''' from each other when ExchgRate changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given. Changing ExchgRate afterwards does not update this value or
        ''' MarketValueSC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A separate Decimal column next to MarketValueFC. Neither column is copied into the other
        ''' by this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the previous market figure as stored. No date is attached to it here, so its age
        ''' must come from the date columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRate is Double while the amount columns are Decimal. Under Option Strict Off, a
        ''' Decimal multiplied by a Double gives a Double, and a Decimal such as 0.1 becomes the
        ''' nearest Double, which is not exactly 0.1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' The runtime conversion to Double also accepts a Decimal or a numeric string
                ' stored in the column, so the column's DataType need not be Double for this read
                ' to work.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn),Double)
            End Get
            Set
                ' The Double is stored as given. NaN or Infinity passes through, because this
                ' setter checks no range.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount column. The DR and CR strings that follow are separate columns that describe the
        ''' entries for this amount.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column read as stored. Nothing in this class checks it against the sign or size of
        ''' UnrealisedGainsStock.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set independently of DRGainsStock. Leaving one of the pair empty or DBNull makes its
        ''' getter fail only when it is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with its own DR and CR text columns. It is kept apart from
        ''' UnrealisedGainsStock, and the class never sums the two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column read as stored, with the same DBNull behavior as the other string getters in
        ''' this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Updated independently of DRGainsExchg and UnrealisedGainsExchg. The class keeps no
        ''' consistency between the three.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Decimal column. Any formula that produces it lives outside this accessor, which
        ''' only stores and returns the value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column with no null-aware getter. A DBNull here throws on read, just like the
        ''' Decimal columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double stored without any range check. A ratio of 1.5 or of -3 is accepted just as
        ''' readily as 0.5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The price is held as a Double. Arithmetic that mixes it with Decimal amounts widens the
        ''' Decimal to Double, with the rounding noted at ExchgRate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Yield column read as Double. The class applies no percentage scaling, so a value of 5
        ''' and a value of 0.05 are both stored and returned unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of PurchaseYTM. Neither yield is computed from prices or dates by
        ''' this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. Its DR and CR text follow in DRAccruedInt and CRAccruedInt, and none of
        ''' the three is set automatically from the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with the same behavior as the other DR columns in this class: read as
        ''' stored, and it throws on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. The spelling of the name must match the column exactly, because the
        ''' table's column field is named after it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AmortAccreationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with its own DR and CR text columns. This class does not clamp the value
        ''' to zero or to any sign.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed as a String, so leading zeros in a value such as "00123" survive a read,
        ''' provided the column stores text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short view of qIntSector. Conversions.ToShort throws OverflowException for a stored
        ''' value such as 40000, because Short tops out at 32767.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIntSectorColumn),Short)
            End Get
            Set
                ' A Short widens without loss into any larger integer column type, so writes from
                ' this setter do not overflow.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIntSectorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
