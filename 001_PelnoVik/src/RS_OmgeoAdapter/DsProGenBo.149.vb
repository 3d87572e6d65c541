' Provides typed row objects for two journal-entry result tables of the DsProGenBo data set, one
' for wrap-fee entries and one for CNDN entries, with one property per column. Each getter reads
' its cell through the DataRow indexer, keyed by a column object held by the owning typed table,
' and converts it with CType to String or Decimal. Most getters catch the InvalidCastException
' that a DBNull cell raises and rethrow it as StrongTypingException naming the column and table.
' Setters write the value straight back through the same indexer, and for nullable columns an
' IsXNull/SetXNull pair lets callers test a cell before reading it or clear it to DBNull. The CNDN
' row caches its typed table in its constructor, so every accessor there relies on the row having
' been built by that table type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesRow
            Inherits DataRow
            
            ''' <summary>
            ''' Column UW_order_no of the wrap-fee row, read as String. A DBNull cell does not come
            ''' back as Nothing; the getter throws, so callers must check IsUW_order_noNull first.
            ''' For example, if a filled row has UW_order_no NULL, IsUW_order_noNull() returns True
            ''' and reading UW_order_no raises StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    ' Only InvalidCastException is caught, so the only failure translated here is
                    ' the conversion of the stored cell; any other error from the indexer passes
                    ' through unchanged.
                    Try 
                        ' The indexer returns the cell as Object. CType to String applies VB's
                        ' runtime conversion, which returns a String cell as it is and throws
                        ' InvalidCastException when the cell holds DBNull.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn),String)
                    Catch e As InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception, so the
                        ' message names the column and table while the failed conversion is still
                        ' available for diagnosis.
                        Throw New StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the DataRow indexer, which passes the value to the column for
                    ' storage and raises the table's column-changing events. To record a missing
                    ' value, call SetUW_order_noNull rather than assigning here.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_code has no Try and no IsNull/SetNull pair in this row type. A DBNull cell
            ''' therefore surfaces as the bare InvalidCastException from CType, not as
            ''' StrongTypingException, which matters to callers that catch only one of the two.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn),String)
                End Get
                Set
                    ' Same write path as the other setters. With no Setclient_codeNull in this row
                    ' type, the only way to store DBNull here is System.Convert.DBNull assigned
                    ' through the untyped DataRow indexer.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BFECode follows the nullable pattern: a guarded getter, plus IsBFECodeNull and
            ''' SetBFECodeNull further down. All three use the same BFECodeColumn object, so a
            ''' change to the column must be made in all three.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
            ''' Column branch, read as String with the same DBNull guard as BFECode. It is paired
            ''' with IsbranchNull and SetbranchNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn),String)
                    Catch e As InvalidCastException
                        ' The message is split with & _ only to shorten the line. The joined text
                        ' ends in "is DBNull." like the unsplit messages, so a search on the full
                        ' phrase still matches.
                        Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Column fund_id, guarded like branch. Use Isfund_idNull before reading and
            ''' Setfund_idNull to clear it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_currency is a different column from currency further down, with its own column
            ''' object. Only this one has a guarded getter and a null pair, so the two handle a
            ''' DBNull cell differently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetWrapFeeJournalEntries' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' nav is the first Decimal column. Decimal is a value type, so there is no Nothing to
            ''' signal a missing value. The getter throws instead, which means a DBNull cell is
            ''' never read as 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nav() As Decimal
                Get
                    Try 
                        ' CType converts the Object cell to Decimal at run time. A Decimal cell
                        ' such as 1234.56 comes back unchanged, a numeric cell of another type is
                        ' converted to Decimal, and DBNull raises InvalidCastException, which is
                        ' caught below.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Decimal boxes it into the cell. To mark the value absent, use
                    ' SetnavNull and not 0, because IsnavNull returns False for a stored 0.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' net_amount is a guarded Decimal column. If the cell holds 250.00, the getter returns
            ''' 250.00D. If the cell is DBNull, Isnet_amountNull() returns True and the getter
            ''' throws StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_amount() As Decimal
                Get
                    Try 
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
            
            ''' <summary>
            ''' m_net_amount is a separate column from net_amount, with its own column object and
            ''' null pair. Nothing here derives one value from the other, so each must be filled or
            ''' set on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' unit is a Decimal column with the same guard and its own pair, IsunitNull and
            ''' SetunitNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
            ''' currency, like client_code, is read without a Try and has no null pair in this row
            ''' type. A DBNull cell raises a plain InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
            ''' currency_rate is a guarded Decimal column. It is independent of m_currency_rate,
            ''' which has its own column object and null pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency_rate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_currency_rate follows the same pattern as currency_rate, including the message
            ''' that names this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_currency_rate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' remark is unguarded, like client_code and currency. It has no StrongTypingException
            ''' wrapper and no IsremarkNull, so callers must be ready for InvalidCastException on a
            ''' null cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
            ''' type is a String column with a guarded getter. IstypeNull and SettypeNull form its
            ''' null pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
            ''' workflow_code is a guarded String column, paired with Isworkflow_codeNull and
            ''' Setworkflow_codeNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property workflow_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ref_no is unguarded and has no null pair in this row type. A DBNull cell reaches the
            ''' caller as InvalidCastException from CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
            ''' ip_address is a guarded String column, paired with Isip_addressNull and
            ''' Setip_addressNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ip_address() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetWrapFeeJournalEntries' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when the UW_order_no cell holds DBNull, using DataRow.IsNull with the
            ''' column object. Call it before reading UW_order_no, because that getter throws on a
            ''' null cell instead of returning a default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUW_order_noNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUW_order_noNull()
                ' Convert.DBNull is the same value as DBNull.Value. Writing it through the indexer
                ' makes IsUW_order_noNull return True, and reading UW_order_no then throws until a
                ' real value is assigned.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFECodeNull() As Boolean
                ' True only for a DBNull cell; any stored string, including one of zero length,
                ' gives False.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFECodeNull()
                ' Clears BFECode to DBNull, after which the BFECode getter throws
                ' StrongTypingException until it is set again.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Null test for branch, used to guard the throwing getter above.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                ' Clears branch. Like the other SetXNull methods it goes through the indexer, so
                ' column-change events fire just as for a normal assignment.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isfund_idNull() As Boolean
                ' Null test for fund_id.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setfund_idNull()
                ' Clears fund_id to DBNull.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isfund_currencyNull() As Boolean
                ' Null test for fund_currency. It says nothing about the separate currency column.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setfund_currencyNull()
                ' Clears fund_currency. The unguarded currency column is left untouched.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsnavNull() As Boolean
                ' A row whose nav is 0 gives False here; only DBNull gives True. This is the only
                ' way to tell a missing nav from zero without catching the getter's exception.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetnavNull()
                ' Stores DBNull in nav, so the Decimal getter throws rather than returning a
                ' number.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isnet_amountNull() As Boolean
                ' Null test for net_amount. Check it before adding the amount into totals, because
                ' the getter throws on a null cell.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setnet_amountNull()
                ' Clears net_amount to DBNull.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_net_amountNull() As Boolean
                ' Null test for m_net_amount, independent of Isnet_amountNull.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_net_amountNull()
                ' Clears only m_net_amount; net_amount keeps its value.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsunitNull() As Boolean
                ' Null test for unit.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetunitNull()
                ' Clears unit to DBNull.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Iscurrency_rateNull() As Boolean
                ' Null test for currency_rate. A rate of 0 is stored as a value and returns False.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setcurrency_rateNull()
                ' Clears currency_rate to DBNull.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_currency_rateNull() As Boolean
                ' Null test for m_currency_rate, separate from currency_rate.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_currency_rateNull()
                ' Clears only m_currency_rate.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IstypeNull() As Boolean
                ' Null test for type.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SettypeNull()
                ' Clears type to DBNull.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isworkflow_codeNull() As Boolean
                ' Null test for workflow_code.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setworkflow_codeNull()
                ' Clears workflow_code to DBNull.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isip_addressNull() As Boolean
                ' Null test for ip_address.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setip_addressNull()
                ' Clears ip_address to DBNull; the getter then throws until a new value is set.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GetCNDNJournalEntriesRow
            Inherits DataRow
            
            ''' <summary>
            ''' The row constructor takes a DataRowBuilder, which DataTable supplies when it creates
            ''' rows through NewRow or while loading data. Friend limits direct construction to this
            ''' assembly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base DataRow constructor has to run first, because it attaches the row to
                ' its table; Me.Table on the next line depends on that.
                MyBase.New(rb)
                ' Caches the owning table, cast to its typed class, so that accessors can reach
                ' column objects such as OP_PK_IDColumn without casting again. The cast throws
                ' InvalidCastException if the table is of another type, so these rows must be
                ' created by SELDALIX_GetCNDNJournalEntriesDataTable.
                Me.tableSELDALIX_GetCNDNJournalEntries = CType(Me.Table,SELDALIX_GetCNDNJournalEntriesDataTable)
            End Sub
            
            ''' <summary>
            ''' OP_PK_ID has no Try and no null pair in this row type. A DBNull cell raises
            ''' InvalidCastException directly from CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    ' Reads through the table reference cached in the constructor. Without it,
                    ' this line would fail with a null reference on the column lookup.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Mirrors the wrap-fee UW_order_no property but uses the CNDN table's column object.
            ''' The two row types share column names, not column objects, so a value set on one row
            ''' type never appears on the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    Try 
                        ' As in the wrap-fee row, a DBNull cell is turned into a
                        ' StrongTypingException. Here the message names
                        ' SELDALIX_GetCNDNJournalEntries.
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_code is unguarded in this row type as well, so a DBNull cell gives
            ''' InvalidCastException rather than StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn),String)
                End Get
                Set
                    ' Writes through the cached CNDN table's client_codeColumn.
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BFECode on the CNDN row is guarded like its wrap-fee counterpart. The exception
            ''' message names SELDALIX_GetCNDNJournalEntries, which tells the caller which result
            ''' set held the null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFECode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' branch on the CNDN row is guarded, and its message is a single literal, unsplit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_id on the CNDN row uses the same guard and message pattern as the other guarded
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_currency on the CNDN row is a guarded String getter, read from this table's own
            ''' fund_currencyColumn.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn),String)
                    Catch e As InvalidCastException
                        ' The & _ split is only line wrapping; the joined message still ends in
                        ' "is DBNull.".
                        Throw New StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetCNDNJournalEntries' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' The setter writes through the cached table's column object, so it depends on
                    ' the constructor having run, just like the getter.
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
