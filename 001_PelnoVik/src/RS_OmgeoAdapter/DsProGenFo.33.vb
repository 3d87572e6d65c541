' Gives typed, per-column access to one row of the trade-import table nested in the DsProGenFo
' DataSet, layered over the DataRow indexer. Each typed getter reads its cell through the table's
' column object and converts it with CType. When the cell holds DBNull, the conversion raises
' InvalidCastException, which the getter rethrows as a StrongTypingException. Each setter writes
' straight back through the same indexer. The IsXxxNull and SetXxxNull pairs test for and store
' DBNull, so callers should check IsXxxNull before reading a column that may be empty.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class TmpFENNODEX_AIMS_TradeImportRow
        Inherits DataRow
        
        ''' <summary>
        ''' The attributes make the debugger step over this accessor. Trustee is read as String, so
        ''' an empty string and DBNull stay distinct: a stored "" comes back as "", while a DBNull
        ''' cell makes the getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trustee() As String
            Get
                ' The Try exists to rewrap the cast failure; any exception other than
                ' InvalidCastException passes through to the caller unchanged.
                Try 
                    ' With Option Strict Off, CType on the boxed cell is a runtime conversion, and
                    ' a DBNull cell cannot become a String, so it raises InvalidCastException
                    ' here.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TrusteeColumn),String)
                Catch e As InvalidCastException
                    ' The caught exception is passed in as the inner exception, so the underlying
                    ' conversion error stays available behind this fixed message.
                    Throw New StrongTypingException("The value for column 'Trustee' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer checks the value against the column's data type.
                ' For a row already in a table, it also raises the table's column-change events
                ' and moves an Unchanged row to Modified.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TrusteeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StampDuty is Decimal, so a stored 0 is a real value: reading gives 0D and
        ''' IsStampDutyNull returns False. A DBNull cell is the case that makes this getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Try 
                    ' Unboxing a stored Decimal is exact, and no rounding is applied on the way
                    ' out.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StampDutyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StampDuty' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Decimal is a value type, so assigning Nothing from VB passes 0D and stores a
                ' zero; call SetStampDutyNull to empty the cell instead.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StampDutyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClearingFee follows the same Decimal rules as StampDuty. When summing fees over many
        ''' rows, test IsClearingFeeNull first, because a single DBNull row stops the loop with an
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ClearingFeeColumn),Decimal)
                Catch e As InvalidCastException
                    ' The two literals are joined with & into one message; the split does not
                    ' change the text.
                    Throw New StrongTypingException("The value for column 'ClearingFee' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The Decimal parameter means the caller's argument is converted before it reaches
                ' the indexer, so the cell receives a Decimal.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ClearingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GstSst uses the same Decimal read path, and the stored scale survives: a cell holding
        ''' 6.00 reads back as 6.00D, not 6D.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GstSst() As Decimal
            Get
                Try 
                    ' No currency or tax logic runs here; the cell value is returned as stored.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.GstSstColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GstSst' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer argument such as 6 widens to 6D at the call site, so the column never
                ' receives an Integer from this setter.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.GstSstColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ForTax is plain String text. The getter neither trims nor changes case, so callers
        ''' comparing it must handle whatever spelling was stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ForTaxColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ForTax' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' The String is stored as given. Storing "" leaves IsForTaxNull False, so empty
                ' text and no value remain two separate states.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ForTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Price is a Double, a binary floating-point type, unlike the Decimal fee columns. A price
        ''' of 0.1 stored and read back is the nearest Double, not an exact decimal tenth.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    ' The cell already holds a Double, so this conversion only unboxes it, with no
                    ' rounding or parsing.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.PriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Price' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Double.NaN and the infinities pass the type check and are stored as ordinary
                ' values, so IsPriceNull stays False for them.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranNo is a String column, so values that look numeric keep their exact text, including
        ''' any leading zeros.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TranNoColumn),String)
                Catch e As InvalidCastException
                    ' For any column, this exception reaches the caller only when the read fails.
                    ' Checking IsTranNoNull first avoids it without needing a Try at the call
                    ' site.
                    Throw New StrongTypingException("The value for column 'TranNo' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TranNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CancelFlag is free text to this class. No set of allowed values is enforced here, so any
        ''' String the setter receives is stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CancelFlagColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CancelFlag' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a new flag marks an attached row as changed, so a later save would
                ' carry this column as an update.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CancelFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CouponRate is a Double, like Price, so a rate such as 0.045 is held as the nearest
        ''' binary value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CouponRateColumn),Double)
                Catch e As InvalidCastException
                    ' The trailing empty literal adds nothing, and the message ends at "DBNull.".
                    Throw New StrongTypingException("The value for column 'CouponRate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Setting 0 stores a real zero rate, which differs from a cell emptied with
                ' SetCouponRateNull.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CouponRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date cell has no built-in "no date" marker. An absent maturity must be stored as
        ''' DBNull, which IsMaturityDateNull reports and which makes this getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    ' The cell is unboxed to a Date as stored; no time-zone or time-of-day
                    ' adjustment happens here.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.MaturityDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MaturityDate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Date is a value type, so assigning Nothing passes Date.MinValue (1 January 0001)
                ' and stores it as a real date. Use SetMaturityDateNull to clear the cell instead.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mkt is a String column whose text is returned exactly as stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mkt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.MktColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Mkt' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.MktColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchangeRate is a Double. For example, with ExchangeRate 4.2 and Price 1.5, multiplying
        ''' the two properties gives about 6.3 with binary rounding. If either cell is DBNull, the
        ''' getter throws before the multiplication runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchangeRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ExchangeRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExchangeRate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Negative or zero rates are not rejected here; only the column's data type and
                ' any table constraints apply.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ExchangeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CrossTrade is a String column with the same read and write rules as the other text
        ''' columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CrossTradeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CrossTrade' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CrossTradeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FileName holds whatever text the setter received; no path checks or normalisation happen
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FileName' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FileType is plain text, and comparisons against it are left to callers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FileType' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProcessFlag is String text. Reading it on a row where the flag was never set throws, so
        ''' test IsProcessFlagNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProcessFlag' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Updating the flag through the indexer fires the column-change events, so any
                ' handler attached to the table sees each change.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ImportDate is a Date column with the same rules as MaturityDate: DBNull makes the getter
        ''' throw, and assigning Nothing stores Date.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ImportDate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorMsg is a String column; an empty string counts as a value, so only DBNull makes
        ''' IsErrorMsgNull return True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrorMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ErrorMsg' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            ' DataRow.IsNull returns True for a DBNull cell, so this check can guard a typed read
            ' of the FundName cell.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.FundNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            ' Stores DBNull.Value. If the column's AllowDBNull is False, the DataRow rejects the
            ' write with NoNullAllowedException.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FundNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCodeNull() As Boolean
            ' Returns False for any stored text, including "", and True only when the cell is
            ' DBNull.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.StockCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCodeNull()
            ' Clearing the cell this way is the only route to DBNull that this class offers for
            ' StockCode.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StockCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBuySellFlagNull() As Boolean
            ' Test this before converting the flag, because the cell may be empty on a row that
            ' was never filled in.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.BuySellFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBuySellFlagNull()
            ' On an attached row, clearing the value counts as a change and raises the same column
            ' events as a setter would.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BuySellFlagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTradeDateNull() As Boolean
            ' A Date cell can only be "empty" as DBNull, so this check tells an unset date apart
            ' from a stored Date.MinValue.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.TradeDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTradeDateNull()
            ' This stores DBNull rather than Date.MinValue, so later IsTradeDateNull calls return
            ' True.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TradeDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettleDateNull() As Boolean
            ' Like the trade-date check, this compares against DBNull only; a stored date of any
            ' value returns False.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.SettleDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettleDateNull()
            ' Clears the settlement-date cell to DBNull on the row's table column.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.SettleDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantityNull() As Boolean
            ' Returns False for a stored 0, so a zero quantity and a missing quantity give
            ' different answers here.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.QuantityColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuantityNull()
            ' After this call, IsQuantityNull returns True until a new value is assigned to the
            ' cell.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.QuantityColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalAmountNull() As Boolean
            ' Guard totals with this check: for example, adding up three rows where one is DBNull
            ' should skip that row rather than read it.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAmountColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalAmountNull()
            ' Stores DBNull. A 0 total would instead have to be assigned as a value through the
            ' indexer.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAmountColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalAccIntNull() As Boolean
            ' Returns True only for DBNull, so rows whose accrued-interest total is 0 still count
            ' as filled.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAccIntColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalAccIntNull()
            ' Clears the cell, subject to the column's AllowDBNull setting as with every
            ' SetXxxNull here.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAccIntColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerageNull() As Boolean
            ' Checks the brokerage cell for DBNull before it is read as a typed value.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerageColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerageNull()
            ' Empties the brokerage cell; an attached row becomes Modified if it was Unchanged.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerageColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerNull() As Boolean
            ' Returns True when no broker text is stored; an empty string returns False.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerNull()
            ' Sets the broker cell to DBNull through the row indexer.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeNull() As Boolean
            ' Call this before reading Trustee, whose getter throws on DBNull.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.TrusteeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeNull()
            ' After this, reading Trustee throws StrongTypingException until a new String is
            ' assigned.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TrusteeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStampDutyNull() As Boolean
            ' Distinguishes an absent stamp duty (True) from a stored 0D (False).
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.StampDutyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStampDutyNull()
            ' Use this rather than assigning Nothing, which would store 0D.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StampDutyColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClearingFeeNull() As Boolean
            ' For example, a row whose fee was never set returns True here, and reading
            ' ClearingFee on that row would throw.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ClearingFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClearingFeeNull()
            ' Clears the clearing-fee cell to DBNull.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ClearingFeeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGstSstNull() As Boolean
            ' Returns True only for an empty GstSst cell; any Decimal, including 0, returns False.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.GstSstColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGstSstNull()
            ' Empties the GstSst cell; the next GstSst read throws until a value is set.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.GstSstColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsForTaxNull() As Boolean
            ' Reports whether the ForTax text cell holds DBNull.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ForTaxColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetForTaxNull()
            ' Clears the ForTax cell so that IsForTaxNull returns True.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ForTaxColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' A stored NaN is a value, so this returns False for it; only DBNull returns True.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.PriceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            ' Sets the price cell to DBNull, after which the Price getter throws.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.PriceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranNoNull() As Boolean
            ' Check this before reading TranNo to avoid the StrongTypingException path.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.TranNoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranNoNull()
            ' Clears the transaction-number cell to DBNull.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TranNoColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCancelFlagNull() As Boolean
            ' Reports whether any cancel flag text is present in the cell.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.CancelFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCancelFlagNull()
            ' Sets the cancel flag cell to DBNull, which differs from storing an empty string.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CancelFlagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCouponRateNull() As Boolean
            ' Returns False for a stored 0 rate and True only for DBNull.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.CouponRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCouponRateNull()
            ' Clears the coupon-rate cell; CouponRate then throws on read.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CouponRateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMaturityDateNull() As Boolean
            ' The way to detect a missing maturity date, since the getter cannot return one.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.MaturityDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaturityDateNull()
            ' Stores DBNull; assigning Nothing to MaturityDate would store Date.MinValue instead.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport.MaturityDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMktNull() As Boolean
            ' Returns True when the Mkt cell is DBNull, so callers can skip the throwing Mkt
            ' getter.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.MktColumn)
        End Function
        
    End Class
    
End Class
End Namespace
