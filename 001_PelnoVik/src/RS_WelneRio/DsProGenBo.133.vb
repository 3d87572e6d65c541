' Typed row accessors for two result tables of the DsProGenBo dataset,
' SELDALIX_GenerateEODHoldingPosition and SELDALIX_GetWrapFeeJournalEntries, each row class
' reaching its cells through the column objects of the typed table it belongs to. Every getter
' reads a cell with the DataRow indexer and casts it to the declared type, and every setter writes
' the value back through the same indexer, so the table's column types, constraints and change
' events govern all writes. Nullable columns pair an Is...Null test with a Set...Null writer; test
' first, because most getters rethrow a DBNull cast failure as StrongTypingException. The
' journal-entry row caches its typed table in its constructor for the accessors to use.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reads the UnGnLSC cell through the row indexer, using the column object the typed
            ''' table holds, and casts it to Double; a stored 1234.5 comes back as 1234.5. DBNull
            ''' cannot be cast to Double, so after SetUnGnLSCNull the cast fails and the getter
            ''' throws instead of returning 0. The debugger attribute makes stepping skip over this
            ''' accessor, as it does for every member here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnLSC() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn),Double)
                    Catch e As InvalidCastException
                        ' Any InvalidCastException from the cast ends here and is rethrown with a
                        ' message naming the column and table; the split literal joins into one
                        ' sentence, and the caught exception stays reachable as InnerException.
                        Throw New StrongTypingException("The value for column 'UnGnLSC' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer lets the DataColumn check the value against its
                    ' type and raises the table's column-change events; to empty the cell use
                    ' SetUnGnLSCNull, since a Double argument cannot carry DBNull.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    ' CType from a DBNull cell to String fails in Visual Basic as well, so this
                    ' string getter also needs the catch; an empty string is a real value and is
                    ' returned unchanged, with IsbranchNull still False.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Stores the branch text into this table's branch column only; the
                    ' journal-entry row further down has its own branch column with the same name,
                    ' reached through a different table field.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' This getter has no catch, so a DBNull in ParcelID reaches the caller as the
                    ' plain InvalidCastException rather than StrongTypingException; code that
                    ' handles the typed exception will not see this case.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ParcelIDColumn),String)
                End Get
                Set
                    ' The setter accepts any String, and the cell's column type and constraints
                    ' decide whether the write is kept.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ParcelIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DenomPrice() As Double
                Get
                    Try 
                        ' Same cast-and-wrap pattern as UnGnLSC for DenomPrice: a stored 98.75
                        ' reads back as 98.75, and DBNull raises StrongTypingException, so check
                        ' IsDenomPriceNull first.
                        Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODHoldingPosition' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here replaces a previous DBNull, after which IsDenomPriceNull
                    ' returns False.
                    Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                ' IsNull is True for a DBNull cell, so an empty StockName string makes this return
                ' False.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                ' Convert.DBNull is the same object as DBNull.Value; the write goes through the
                ' indexer, so a column that disallows nulls rejects it, and afterwards
                ' IsStockNameNull returns True.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' Tests the StockCurrency cell for DBNull by column object rather than by name, so
                ' no name lookup happens on each call.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' Clears StockCurrency to DBNull; unlike assigning an empty string, this makes
                ' IsStockCurrencyNull report True.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                ' The test and the writer for FundCurrency use the same column field of the typed
                ' table, so a cell cleared by SetFundCurrencyNull reads back as null here until a
                ' new value is written.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                ' Returns True for a DBNull MarketValueFC cell; a stored 0 is a value, not null,
                ' and returns False, so a zero market value and a missing one stay
                ' distinguishable.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                ' Clears MarketValueFC; a value written afterwards through the indexer makes
                ' IsMarketValueFCNull False again.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLNull() As Boolean
                ' UnGnL and UnGnLSC are separate columns with separate tests; clearing one leaves
                ' the other untouched.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLPercNull() As Boolean
                ' Checks UnGnLPerc for DBNull; a stored value of 0 returns False, so showing a
                ' blank for missing data needs this test rather than a zero check.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLPercNull()
                ' Clears UnGnLPerc, which is distinct from storing 0, as the test above shows.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueSCNull() As Boolean
                ' MarketValueSC gets the same DBNull pair as MarketValueFC, each bound to its own
                ' column object.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueSCNull()
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsWAVNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetWAVNull()
                ' After this write IsWAVNull returns True until a new value is assigned to the WAV
                ' cell.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLSCNull() As Boolean
                ' Guard for the UnGnLSC getter above: when this returns True, reading UnGnLSC
                ' throws StrongTypingException instead of yielding a number.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLSCNull()
                ' Clears UnGnLSC so that the next read of its property throws; assign a Double
                ' through the property to give the cell a value again.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Tests this table's branch column; a True result means the branch getter above
                ' would throw StrongTypingException.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                ' Stores DBNull in branch, which differs from an empty string for both
                ' IsbranchNull and the getter.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDenomPriceNull() As Boolean
                ' A new row's DenomPrice starts as the column's DefaultValue, which is DBNull
                ' unless the table sets another, so this can be True before any write.
                Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDenomPriceNull()
                ' Sets DenomPrice to DBNull through the indexer, so the column's null rule and
                ' change events apply as for any other write.
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesRow
            Inherits DataRow
            
            ''' <summary>
            ''' The owning table creates each row and supplies the DataRowBuilder; MyBase.New must
            ''' run first so the row is attached to that table before Me.Table is read on the next
            ''' line.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caches the owner cast to its typed table; every accessor below reads its column
                ' objects from this field, and the cast throws InvalidCastException if the builder
                ' belongs to a table of another type.
                Me.tableSELDALIX_GetWrapFeeJournalEntries = CType(Me.Table,SELDALIX_GetWrapFeeJournalEntriesDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    ' OP_PK_ID is read without a catch, so a DBNull here surfaces as
                    ' InvalidCastException, not StrongTypingException.
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    Try 
                        ' UW_order_no uses the wrapped cast; a DBNull cell raises
                        ' StrongTypingException, so check IsUW_order_noNull first.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    ' client_code, like OP_PK_ID, has no catch, so the raw cast failure reaches
                    ' the caller for a DBNull cell.
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFECode() As String
                Get
                    Try 
                        ' BFECode is wrapped like the other nullable strings; IsBFECodeNull below
                        ' reports the same DBNull that makes this cast throw.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        ' Reads branch from the journal-entry table's own column, independent of
                        ' the holding-position row's branch.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Try 
                        ' fund_id follows the same cast-and-wrap rule: an empty string is returned
                        ' as is, while DBNull throws StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_currency() As String
                Get
                    Try 
                        ' fund_currency is a separate column from currency and is read through its
                        ' own column object.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetWrapFeeJournalEntries' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nav() As Decimal
                Get
                    Try 
                        ' Decimal keeps base-10 digits exactly, so a stored nav of 1.2345 reads
                        ' back as 1.2345 with no binary rounding; DBNull still throws
                        ' StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The column's DataType decides whether the assigned Decimal is accepted or
                    ' converted when it is stored.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_amount() As Decimal
                Get
                    Try 
                        ' net_amount and m_net_amount are separate Decimal columns read the same
                        ' way; one being DBNull says nothing about the other.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_amount() As Decimal
                Get
                    Try 
                        ' m_net_amount has its own column object, so reading it never touches
                        ' net_amount's cell.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_sst_amount() As Decimal
                Get
                    Try 
                        ' net_sst_amount follows the same pattern: Decimal cast with the DBNull
                        ' failure rethrown as StrongTypingException naming this column.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_sst_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'net_sst_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_sst_amountColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_sst_amount() As Decimal
                Get
                    Try 
                        ' m_net_sst_amount is read the same way as net_sst_amount but from its own
                        ' column object.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_sst_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_net_sst_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_sst_amountColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property unit() As Decimal
                Get
                    Try 
                        ' unit is read as Decimal, so a fractional quantity such as 10.5 survives
                        ' the read unchanged.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    ' currency has no catch, unlike currency_rate below, so DBNull here throws
                    ' InvalidCastException directly.
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency_rate() As Decimal
                Get
                    Try 
                        ' A DBNull rate throws StrongTypingException rather than returning 0, so a
                        ' missing rate cannot silently zero a product computed from it.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_currency_rate() As Decimal
                Get
                    Try 
                        ' m_currency_rate is read the same way as currency_rate from its own
                        ' column, and fails the same way on DBNull.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property remark() As String
                Get
                    ' remark has no catch; a DBNull remark surfaces as InvalidCastException.
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property type() As String
                Get
                    Try 
                        ' type uses the wrapped cast; the exception message names the column, so a
                        ' failure shows which cell was DBNull.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'type' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property workflow_code() As String
                Get
                    Try 
                        ' workflow_code is returned exactly as stored; no trimming or case change
                        ' happens here.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetWrapFeeJournalEntries' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ref_no() As String
                Get
                    ' ref_no is read without a catch, like the other unwrapped strings in this
                    ' row.
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ip_address() As String
                Get
                    Try 
                        ' ip_address is wrapped; the text is returned as stored, with no parsing
                        ' or validation in this getter.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Writes ip_address as given; no format is checked here, and the getter
                    ' returns it unchanged.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUW_order_noNull() As Boolean
                ' Test this before reading UW_order_no; True means the getter would throw
                ' StrongTypingException.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUW_order_noNull()
                ' Stores DBNull in UW_order_no through the indexer; the column must allow nulls,
                ' and afterwards IsUW_order_noNull returns True.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFECodeNull() As Boolean
                ' Guard for the BFECode getter; an empty code string returns False, while DBNull
                ' returns True.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFECodeNull()
                ' After this write, reading BFECode throws until a new string is assigned.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Checks the journal-entry table's branch column, not the holding-position one; a
                ' True result means the branch getter above would throw.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
