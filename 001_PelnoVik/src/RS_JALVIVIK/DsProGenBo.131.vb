' Gives typed access to the cells of two row types in a DataSet subclass, one for transaction
' records and one for holding-position records, by wrapping the untyped DataRow indexer. Each
' property reads its cell through the row's typed table reference, using that table's column
' object as the key, and converts the boxed value with CType. Each setter writes back through the
' same indexer, so the DataTable's column-change events, constraint checks and row-state tracking
' still run. Getters wrapped in Try/Catch report a DBNull cell as a StrongTypingException, while
' the others let CType's InvalidCastException escape unchanged. The Is...Null and Set...Null
' members let callers test for DBNull before reading and clear a cell to DBNull. The
' holding-position row fills its table reference in its constructor, and every accessor after that
' depends on it.
Imports System
Imports System.Data


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GenerateEODTransactionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every accessor in this row follows this shape. The getter indexes the row by the
        ''' DataColumn object, not by name, so no column-name lookup happens on each read. It also
        ''' has no null guard, so a DBNull cell makes CType throw InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelAveFlag() As String
            Get
                ' CType on an Object goes through the Visual Basic runtime conversion. A stored
                ' String comes back unchanged, and DBNull.Value cannot be converted to String, so
                ' it throws.
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn),String)
            End Get
            Set
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events and marks an Unchanged row as Modified. Inside BeginEdit,
                ' the value stays a proposed value until EndEdit.
                Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is held as text, so any test on it is a string comparison, and case or padding
        ''' in the stored value matters.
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
        ''' Text column read with the same unguarded pattern; check the cell for DBNull before
        ''' reading if the data can leave it empty.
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
        ''' Returned as Short. The runtime conversion accepts a boxed Short as is, so a cell holding
        ''' 3 reads back as 3, and DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecalcTran() As Short
            Get
                ' Only this getter and the setter below touch RecalcTranColumn in this class, so
                ' changing the column's type means changing both casts.
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate-style columns in this row are Double while amount columns are Decimal. In Visual
        ''' Basic, Decimal times Double yields Double. For example, UPFrCharRate * UPFrCharAmt is a
        ''' Double, and under Option Strict it needs CDec before it can be assigned to a Decimal
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharRate() As Double
            Get
                ' Returns the stored Double as is; there is no rounding on read or write.
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount column. A value assigned here keeps its scale, so 10.50D reads back as
        ''' 10.50D rather than 10.5.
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
        ''' Another Decimal amount read without a DBNull guard; reading it on a row whose cell was
        ''' never filled throws InvalidCastException.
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
        ''' Double rate column; see UPFrCharRate for what happens when a rate is combined with a
        ''' Decimal amount.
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
        
        ''' <summary>
        ''' Decimal amount column, paired in name with BaseCommRate. Nothing in this class derives
        ''' one from the other, so each must be set on its own.
        ''' </summary>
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
        ''' Decimal amount column, read and written with the unguarded pattern.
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
        ''' Decimal amount column, read and written with the unguarded pattern.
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
        ''' Double column, read and written with the unguarded pattern; the name is used as it
        ''' stands.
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
        ''' Text column, read and written with the unguarded pattern.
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
        ''' Stored as its own Decimal cell. This class does not compute it from the other commission
        ''' amounts, so updating those amounts leaves this value untouched.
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
        ''' Returned as Date, which is System.DateTime. The value's Kind and time-of-day come back
        ''' exactly as stored, and a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                ' CType to Date accepts a boxed DateTime directly. A value of another type goes
                ' through the runtime date conversion, whose parsing depends on the current
                ' culture.
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column, read and written with the unguarded pattern.
        ''' </summary>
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
        ''' Date column with the same behaviour as DealerKeyInDate; the two are separate cells, and
        ''' setting one does not change the other.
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
        ''' Text column, read and written with the unguarded pattern.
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
        ''' Guarded pattern. The getter catches the cast failure and rethrows it as
        ''' StrongTypingException. Callers that may meet an empty branch should test IsbranchNull
        ''' first instead of relying on the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                ' The Try covers only the conversion. The caught InvalidCastException is passed as
                ' the inner exception, so the original failure stays available to whoever handles
                ' the StrongTypingException.
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException raised by this conversion ends up here and is
                    ' reported with this message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODTransaction' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' The setter has no guard, so assigning a string here also replaces a DBNull cell,
                ' after which IsbranchNull returns False.
                Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like branch; pair reads with IsFundCurrencyNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODTransaction'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the indexer, so the column's own rules, such as a
                ' maximum length if the table sets one, are enforced here.
                Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like branch; pair reads with IsStockCurrencyNull. The same column name in the
        ''' holding-position row belongs to a different table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODTransaction'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Double column. For example, after SetDenomPriceNull(), IsDenomPriceNull() is
        ''' True and reading DenomPrice throws StrongTypingException. After DenomPrice = 1.25, the
        ''' flag is False and the getter returns 1.25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DenomPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message is built by joining two literals; the text is the same as a
                    ' single literal would give.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODTransaction' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Remarks property appears in this class. This pair still lets callers test and clear
        ''' the Remarks cell through the typed column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            ' DataRow.IsNull tests the row's default version of the cell, so inside an edit it
            ' reflects the proposed value.
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than Nothing or an empty string. The change goes through the
        ''' indexer, so change events fire and row state updates just as they do for a normal
        ''' assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            ' Convert.DBNull is the same object as DBNull.Value.
            Me(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the StockName cell of this transaction row, not the StockName column of the
        ''' holding-position row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the StockName cell of this row to DBNull through the typed column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this before reading the branch property to avoid its StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.branchColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading branch throws until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when FundCurrency would throw on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears FundCurrency, so its getter throws until a new value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when StockCurrency would throw on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockCurrency, so its getter throws until a new value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DenomPrice would throw on read; see DenomPrice for a worked sequence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDenomPriceNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn)
        End Function
        
        ''' <summary>
        ''' Sets DenomPrice to DBNull, which is different from 0.0: IsDenomPriceNull distinguishes
        ''' the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDenomPriceNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table in its typed form, so each accessor can reach the typed column
        ''' properties without recasting Me.Table on every call.
        ''' </summary>
        Private tableSELDALIX_GenerateEODHoldingPosition As SELDALIX_GenerateEODHoldingPositionDataTable
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The DataRowBuilder is what links the new
        ''' row to its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must run first. Me.Table is only available once the base DataRow has been built from
            ' the builder.
            MyBase.New(rb)
            ' Fails with InvalidCastException if the builder's table is not a
            ' SELDALIX_GenerateEODHoldingPositionDataTable. On success, every accessor below reads
            ' through this reference.
            Me.tableSELDALIX_GenerateEODHoldingPosition = CType(Me.Table,SELDALIX_GenerateEODHoldingPositionDataTable)
        End Sub
        
        ''' <summary>
        ''' Date column read without a guard, so a DBNull cell throws InvalidCastException.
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
        ''' Text column, read and written with the unguarded pattern.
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
        
        ''' <summary>
        ''' Text column, read and written with the unguarded pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column, read and written with the unguarded pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text column. No IsStockNameNull appears in this row class, so a caller that
        ''' expects missing names must catch StrongTypingException or test the cell with the base
        ''' IsNull on the typed column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODHoldingPosition'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column read without a guard, unlike StockName above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, read and written with the unguarded pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double price column. Combining it with the Decimal values in this row gives Double
        ''' results, which need CDec before being assigned back to a Decimal property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text column. A DBNull cell is reported with this table's name in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODHoldingPositi"& _ 
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text column, reported with this table's name like StockCurrency above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODHoldingPositio"& _ 
                            "n' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal column. The setter does no calculation, so the value stays whatever was
        ''' last assigned, independent of PriceCurr and the cost columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'SELDALIX_GenerateEODHoldingPositio"& _ 
                            "n' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal, so a DBNull cell here throws InvalidCastException rather than the
        ''' StrongTypingException of the guarded columns next to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal column; the name is used as it stands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnL' in table 'SELDALIX_GenerateEODHoldingPosition' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal column. Whatever scale it is stored with is returned unchanged; this
        ''' class applies no percentage scaling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnLPerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnLPerc' in table 'SELDALIX_GenerateEODHoldingPosition' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double rate column. For example, multiplying a Decimal cost by ExchgRate yields a
        ''' Double, so it needs CDec before being assigned to a Decimal property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal column, independent of MarketValueFC; nothing here keeps the two in
        ''' step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'SELDALIX_GenerateEODHoldingPositio"& _ 
                            "n' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal, like CostFC; a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal column and the last accessor of this row. A DBNull cell raises
        ''' StrongTypingException naming WAV.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAV' in table 'SELDALIX_GenerateEODHoldingPosition' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal here replaces any DBNull in the cell, so the next read
                ' returns the value instead of throwing.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
