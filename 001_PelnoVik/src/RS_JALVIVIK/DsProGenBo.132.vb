' Gives typed, column-by-column access to rows of two DataSet tables: end-of-day holding positions
' and wrap-fee journal entries. Each property reads or writes one cell through the row indexer,
' using the DataColumn object held by the row's cached typed table, and casts the stored object to
' a CLR type. Getters on columns that may hold DBNull turn the failed cast into
' StrongTypingException, while the rest let the InvalidCastException pass unchanged. The paired
' Is...Null and Set...Null methods test and clear those cells. Before reading a nullable property,
' call its Is...Null method, because the getter throws on an empty cell.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reads and writes the UnGnLSC cell as a Double. CType cannot turn DBNull into a
            ''' Double, so an empty cell raises InvalidCastException, which is rethrown as
            ''' StrongTypingException with the cast error kept as the inner exception. For example,
            ''' a cell holding 12.5 returns 12.5. A cell holding DBNull makes IsUnGnLSCNull return
            ''' True and makes this getter throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnLSC() As Double
                Get
                    Try 
                        ' Indexing by the DataColumn object skips a lookup by column name. The
                        ' cast is the only step here that fails for an empty cell.
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnGnLSC' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The row indexer makes ADO.NET convert and check the value against the
                    ' column's type and raise the table's column-change events. A row that was
                    ' Unchanged becomes Modified until AcceptChanges runs.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern for the branch text column. In Visual Basic a String cast of DBNull
            ''' fails, so the getter turns that failure into StrongTypingException. IsbranchNull and
            ''' SetbranchNull near the end of this class are the matching test and clear.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing a real string here overwrites a DBNull left by SetbranchNull, so
                    ' IsbranchNull returns False afterwards.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID has no Try block and no Is/Set null pair here. Any cast failure, including
            ''' one from a DBNull cell, escapes as a plain InvalidCastException rather than
            ''' StrongTypingException. Reading it only works when the cell holds a string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double view of DenomPrice. An empty cell surfaces as StrongTypingException.
            ''' IsDenomPriceNull and SetDenomPriceNull at the end of the class are the matching test
            ''' and clear.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DenomPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn),Double)
                    Catch e As InvalidCastException
                        ' The message is split with & only to keep the line short. At run time it
                        ' is one string naming the column and the table.
                        Throw New StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODHoldingPosition' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Works on the column object alone, so it can test the StockName cell without any
            ''' typed property for that column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                ' DataRow.IsNull checks the current version of the cell. A deleted row has no
                ' current version, so on a deleted row this raises DeletedRowInaccessibleException
                ' instead of returning a result.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                ' Writes System.Convert.DBNull, which is the same object as DBNull.Value, so
                ' IsStockNameNull returns True afterwards. If the column does not allow nulls,
                ' ADO.NET rejects the write with NoNullAllowedException and the cell keeps its old
                ' value.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with SetStockCurrencyNull. Once that has run, this returns True until a
            ''' non-null value is stored in the StockCurrency cell again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' Like every Set...Null method here, this goes through the row indexer.
                ' Column-change events fire and the row state changes exactly as for an ordinary
                ' write.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull counts as null. An empty string stored in FundCurrency is a value, so
            ''' this returns False for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                ' Clearing FundCurrency leaves StockCurrency untouched; each currency cell has its
                ' own test and clear.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For numeric cells such as MarketValueFC, zero is a value and not null. A cell
            ''' holding 0 returns False here; a cell holding DBNull returns True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' UnGnL, UnGnLPerc and UnGnLSC are three separate columns, each with its own test.
            ''' Clearing one leaves the other two as they were.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for the UnGnLPerc cell. A row can have UnGnL filled and UnGnLPerc
            ''' empty, or the reverse.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLPercNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLPercNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests MarketValueSC on its own. Its result says nothing about the MarketValueFC cell
            ''' tested above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueSCNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueSCNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the WAV cell through its column object in the same way as the other null
            ''' checks in this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsWAVNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetWAVNull()
                ' After this call IsWAVNull returns True until a non-null value is stored in the
                ' WAV cell again.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the UnGnLSC property: writing If Not row.IsUnGnLSCNull() Then before
            ''' reading row.UnGnLSC avoids the StrongTypingException that the getter throws on
            ''' DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLSCNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLSCNull()
                ' After this call the UnGnLSC getter throws on every read until a Double is
                ' assigned again.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the branch property of this class. It is bound to this table's branch
            ''' column, not to the branch column of the journal-entry table below.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for DenomPrice. With the cell set to 1.5 this returns False and the getter
            ''' returns 1.5. After SetDenomPriceNull it returns True and the getter throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDenomPriceNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDenomPriceNull()
                ' Last clear method of the holding-position row. Like the others, it fails with
                ' NoNullAllowedException if the column rejects DBNull.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesRow
            Inherits DataRow
            
            ''' <summary>
            ''' Friend scope keeps code outside this assembly from constructing rows directly. The
            ''' DataRowBuilder is supplied by the table when it creates a row for itself.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor attaches the row to its table first, so Me.Table is already
                ' set when the next line reads it.
                MyBase.New(rb)
                ' Caches the owning table as its typed class so every accessor below can reach the
                ' column objects as properties. If the row belonged to a table of any other class,
                ' this cast would throw InvalidCastException and the row would not be built.
                Me.tableSELDALIX_GetWrapFeeJournalEntries = CType(Me.Table,SELDALIX_GetWrapFeeJournalEntriesDataTable)
            End Sub
            
            ''' <summary>
            ''' OP_PK_ID is read with a bare cast and has no null test or clear method in this
            ''' class. A DBNull cell therefore surfaces as a plain InvalidCastException, not
            ''' StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UW_order_no may be empty. Read it only after IsUW_order_noNull returns False, or be
            ''' ready for StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_code uses a bare cast like OP_PK_ID, so an empty cell raises
            ''' InvalidCastException straight from CType.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BFECode is a nullable text column; IsBFECodeNull and SetBFECodeNull below are its
            ''' test and clear.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFECode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This branch property belongs to the journal-entry table. It shares only its name
            ''' with the branch property of the holding-position row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_id wraps the cast in Try, so reading an empty cell gives StrongTypingException
            ''' naming fund_id and this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_currency is a separate column from currency further down. Writing one never
            ''' changes the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns Decimal. CType converts a boxed number in the cell, while DBNull
            ''' fails and is rethrown as StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nav() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' net_amount is returned exactly as stored. The row does no rounding or arithmetic on
            ''' it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_net_amount is its own column. The row does not derive it from net_amount, so both
            ''' must be set separately.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' net_sst_amount is read and written independently of net_amount. No total is kept in
            ''' sync by this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_sst_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_sst_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'net_sst_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_sst_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_net_sst_amount follows the same Decimal pattern. An empty cell raises
            ''' StrongTypingException naming this column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_sst_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_sst_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_net_sst_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_sst_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' unit is a Decimal, so fractional quantities such as 10.25 are kept exactly as stored
            ''' in the cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property unit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' currency uses a bare cast with no Try. A DBNull cell raises InvalidCastException
            ''' directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No conversion happens in the row. With net_amount 100 and currency_rate 4.2, both
            ''' are stored and returned as given, and any product is left to the caller.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency_rate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_currency_rate is a separate Decimal column from currency_rate, read and written on
            ''' its own.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_currency_rate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' remark has a bare cast, so an empty remark cell surfaces as InvalidCastException
            ''' rather than an empty string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property remark() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The type column is text. An empty cell is reported through StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property type() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'type' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' workflow_code follows the same wrapped-cast pattern as type, with its own column
            ''' name in the message.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property workflow_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ref_no is read with a bare cast like OP_PK_ID and client_code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ref_no() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ip_address is stored and returned as plain text. The row does not parse or check its
            ''' format.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ip_address() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard for UW_order_no. For a cell holding DBNull this returns True, and reading the
            ''' property would throw StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUW_order_noNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUW_order_noNull()
                ' After this call IsUW_order_noNull returns True until a string is written to the
                ' cell again.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test for BFECode. An empty string still counts as a value and returns False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFECodeNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFECodeNull()
                ' Clearing BFECode goes through the row indexer, so the row is marked as changed
                ' like any other write.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests this table's branch cell. The holding-position row has its own IsbranchNull
            ''' bound to its own table, so the two never read the same column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
