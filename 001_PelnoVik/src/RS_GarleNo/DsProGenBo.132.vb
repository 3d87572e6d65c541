' Exposes the columns of three data tables as strongly typed properties on DataRow subclasses
' nested in the DsProGenBo DataSet. Every property reads or writes one cell through the DataRow
' indexer. The indexer is keyed by the DataColumn object that the row's cached table reference
' supplies, so that reference has to be set before any property works; each constructor here sets
' it right after the base DataRow is built. Getters convert the boxed cell with CType, and setters
' hand the value back to the indexer, so the DataRow's own validation, change tracking and column
' events run on every write. MstTrnID is the only column with null helpers and with a getter that
' turns a failed cast into a StrongTypingException; every other getter lets the conversion
' exception through unchanged.
Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code. A
        ''' DBNull cell makes CType throw InvalidCastException here, because, unlike MstTrnID below,
        ''' this getter has no Try block around the conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                ' Reading by DataColumn returns the Current version of the cell. On a row whose
                ' RowState is Deleted, this read throws instead of returning the old value, so
                ' deleted rows cannot be inspected through these properties.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CustSettleIDColumn),String)
            End Get
            Set
                ' Writing through the indexer checks the value against the column's DataType,
                ' AllowDBNull and MaxLength, and raises ColumnChanging and ColumnChanged on the
                ' table. On an unchanged row that belongs to a table, it also moves RowState to
                ' Modified, so a later adapter update picks the change up.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CustSettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Neither accessor trims or changes case, so the text comes back exactly as it was filled
        ''' or assigned. Any comparison with another currency field must cope with whatever form the
        ''' stored text has.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CustCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, CType from Object to Short goes through the runtime conversion helpers,
        ''' so a cell of another numeric type is narrowed with an overflow check. For example, an
        ''' Int32 value of 40000 throws OverflowException, while 1 comes back as 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored number as it is and gives no meaning to particular values.
        ''' Any test against 0, 1 or another code is the caller's job, as it is for the other Short
        ''' flags on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A qMasterID property also exists on the third row class below, but each one reads its
        ''' own table's column object. Values on the two kinds of row are therefore independent,
        ''' even when the names match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored DateTime is unboxed unchanged, including its time of day. If the cell held text
        ''' instead, the Visual Basic date conversion would parse it using the current culture's
        ''' rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                ' Date is a value type, so this getter has no Nothing result. A DBNull cell throws
                ' InvalidCastException rather than yielding Date.MinValue, and the same holds for
                ' every other Date property on this row.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                ' Nothing in this row ties ContraTrade to CrossTrade. Each setter writes only its
                ' own column, so keeping the two consistent is left to whoever assigns them.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ContraTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ContraTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.LCDColumn),Date)
            End Get
            Set
                ' The full DateTime is stored, and no truncation to midnight happens here. A value
                ' with a time part therefore compares unequal to the same calendar day at
                ' midnight.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelIDColumn),String)
            End Get
            Set
                ' If the column has a MaxLength, assigning a longer String throws
                ' ArgumentException from the row, and the cell keeps its old value.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellParcelID() As String
            Get
                ' ParcelID and SellParcelID are separate columns with no link enforced in this
                ' class. Setting one never copies or clears the other.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SellParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SellParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                ' CType to Integer on a boxed value checks the range: an Int64 cell holding
                ' 3000000000 throws OverflowException rather than wrapping around.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshRollOverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ShortSellStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTrnAccruedValuation() As Integer
            Get
                ' When the cell holds a fractional number, the Visual Basic Integer conversion
                ' rounds half to even. A Double of 2.5 becomes 2, and 3.5 becomes 4, so the
                ' fraction is lost before the caller sees it.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshTrnAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CshTrnAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelAveFlag() As String
            Get
                ' ParcelAveFlag is stored as text, unlike the Short and Integer flags above. Tests
                ' against it are string comparisons, and a mismatch in case or padding means the
                ' values are not equal.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelAveFlagColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ParcelAveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZeroRatePriceOK() As String
            Get
                ' ZeroRatePriceOK is text as well. Its getter returns the string unchanged and
                ' does not interpret it as a Boolean.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ZeroRatePriceOKColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ZeroRatePriceOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                ' Nothing in this row fills DealerKeyInDate or KeyInDate automatically. Both hold
                ' only what a fill or an explicit assignment put there.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy and DealerKeyInBy are independent String columns. Writing one leaves the
                ' other untouched, and both throw InvalidCastException on DBNull like the other
                ' unguarded getters.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MstTrnID is the one property on this row with null support: IsMstTrnIDNull tests it,
        ''' SetMstTrnIDNull clears it, and its getter reports DBNull as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MstTrnID() As String
            Get
                ' The Try block catches only InvalidCastException, which is what CType raises for
                ' a DBNull cell. Other exceptions, such as reading a deleted row, pass through
                ' unchanged.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException, and the message
                    ' names both the column and the table, so a failure log shows which typed row
                    ' was read too early.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MstTrnID' in table 'pvLorvoVexPositionTrnSelectbyFundStockTradeDTP"& _ 
                            "rodTypeTrnModeParcelID' is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear this column, use SetMstTrnIDNull rather than this setter, so that
                ' IsMstTrnIDNull afterwards reports True.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Coupon() As Double
            Get
                ' Coupon is a binary Double. A Decimal cell is converted on read and can lose
                ' digits beyond roughly fifteen significant figures.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CouponColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.CouponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMstTrnIDNull() As Boolean
            ' IsNull looks at the current value of the MstTrnID column and returns True for
            ' DBNull. Calling this first is the way to avoid the StrongTypingException in the
            ' getter. For example, after SetMstTrnIDNull, this returns True, and reading MstTrnID
            ' throws.
            Return Me.IsNull(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMstTrnIDNull()
            ' Convert.DBNull is the DBNull.Value singleton, the value DataRow uses for an empty
            ' cell. If the column does not allow DBNull, this assignment throws
            ' NoNullAllowedException.
            Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MstTrnIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row for the trial balance table. Unlike the other two row classes here, it is not
    ''' Partial, and it holds its own typed table reference, which its constructor fills.
    ''' </summary>
    Public Class LorvoVexDailyTrialBalanceMstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is the typed table this row belongs to. Every property below takes its DataColumn
        ''' from this field, so it must be set before any property is used, which the constructor
        ''' does.
        ''' </summary>
        Private tableLorvoVexDailyTrialBalanceMst As LorvoVexDailyTrialBalanceMstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the table carried by the builder. Me.Table
            ' has no value until this call returns, so the cast below has to come after it.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder came from a table that is not a
            ' LorvoVexDailyTrialBalanceMstDataTable. Friend scope keeps construction inside this
            ' assembly, normally through the table's NewRow or a fill.
            Me.tableLorvoVexDailyTrialBalanceMst = CType(Me.Table,LorvoVexDailyTrialBalanceMstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                ' TBDate comes back as a full DateTime. A DBNull cell throws InvalidCastException,
                ' because this row defines no null helpers for any of its columns.
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                ' ShortGL and GLCode are separate columns. Nothing in this row derives one from
                ' the other, so updating GLCode leaves ShortGL as it was.
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                ' Decimal keeps base-10 amounts exact. For example, adding 0.1 and 0.2 read from
                ' two rows gives exactly 0.3, whereas the Double Coupon above would not. A Double
                ' cell is converted to Decimal on read.
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                ' CreditAmt and DebitAmt are independent cells. This class does not require either
                ' of them to be zero, so a row can carry amounts on both sides or on neither.
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                ' BCC also exists on the first row class, but the two properties are bound to
                ' different tables' columns, and nothing here copies a value between them.
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn),Date)
            End Get
            Set
                ' Like every setter here, this write raises the table's column-change events and
                ' marks an unchanged row as Modified.
                Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The same construction pattern as the trial balance row: only the typed table creates
        ''' these rows, and the table reference is cached once so that every property can find its
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the builder's table is not a
            ' pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable, this cast
            ' throws InvalidCastException, and the row is never usable.
            Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal = CType(Me.Table,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' UnitFaceValue is a Decimal, while PurchaseYTM below is a Double. In Visual
                ' Basic, an expression that mixes them, such as a multiplication, yields a Double,
                ' so the Decimal's exactness is lost in the result.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' The getter unboxes whatever Double is stored, including NaN or infinity if the
                ' cell holds one. A DBNull cell throws InvalidCastException, just like the other
                ' getters on this row.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
