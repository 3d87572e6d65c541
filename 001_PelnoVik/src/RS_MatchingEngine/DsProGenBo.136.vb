' Gives typed access to the cells of two journal-entry rows in the DsProGenBo DataSet. Each
' property reads or writes one column of the underlying DataRow, using the column objects of the
' row's typed table, and turns the stored Object into String or Decimal. A row keeps a reference
' to its typed table, and every accessor indexes through it, so a row only works inside that table
' type. A nullable column gets three members: a getter that turns a DBNull cast failure into
' StrongTypingException, an IsXNull test and a SetXNull writer. Callers test IsXNull before
' reading. Columns without that guard are treated as always filled.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' OP_PK_ID has no Try block and no IsOP_PK_IDNull or SetOP_PK_IDNull pair, so the row
            ''' treats it as always filled. If the cell did hold DBNull, the getter would pass on
            ''' the raw InvalidCastException from the String conversion instead of a
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    ' The indexer returns Object, and CType to String succeeds for a stored
                    ' string. For DBNull it fails, because Visual Basic will not convert DBNull to
                    ' String.
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn),String)
                End Get
                Set
                    ' The write goes through the DataRow indexer, so the table's column type check
                    ' and column-change events apply. A row that has been deleted rejects the
                    ' assignment.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UW_order_no may be null, so pair reads with IsUW_order_noNull. A null cell makes the
            ''' getter throw rather than return Nothing or an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    ' Only InvalidCastException is caught here. Other failures, such as reading a
                    ' deleted row's current value, pass through unchanged.
                    Try 
                        ' For example, a cell holding "UW-001" comes back as "UW-001", while a
                        ' DBNull cell makes CType throw InvalidCastException, which is caught just
                        ' below.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The rethrow keeps the cast failure as the inner exception and names both
                        ' the column and the table, so a log shows which field was empty. The
                        ' message text is split into two literals joined with &.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' After a non-Nothing string is stored here, IsUW_order_noNull reports False
                    ' until SetUW_order_noNull runs again.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_code is read without a DBNull guard and has no null helpers. A new row whose
            ''' client_code was never set holds the column default, which is DBNull unless the table
            ''' sets another one, and reading it then throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    ' An empty string is a valid value and is returned as is; only DBNull makes
                    ' this conversion fail.
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BFECode is a nullable text column; use IsBFECodeNull before reading and
            ''' SetBFECodeNull to clear it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFECode() As String
                Get
                    Try 
                        ' The conversion is the only step that can fail for a null cell, which is
                        ' why the Try wraps just this return.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Callers that catch StrongTypingException can read the inner
                        ' InvalidCastException for the original conversion error.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetWrapFeeJournalEntries' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' branch follows the same guarded pattern, so a missing branch surfaces as
            ''' StrongTypingException instead of a silent empty value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a string overwrites any earlier DBNull, so after branch = "HQ",
                    ' IsbranchNull returns False.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_id is nullable; rows without a fund carry DBNull here and must be tested with
            ''' Isfund_idNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetWrapFeeJournalEntries' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_currency is stored in a column separate from currency further down, so writing
            ''' one never changes the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetWrapFeeJournalEntries'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' nav is the first Decimal column. The cell holds a boxed Decimal that CType unboxes,
            ''' so a stored 10.2345D comes back as 10.2345D with its scale kept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nav() As Decimal
                Get
                    Try 
                        ' For a DBNull nav cell, the Decimal conversion fails the same way the
                        ' String conversions do, and the catch reports it as a missing value.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' value is already Decimal, so nothing is converted on the way in; the column
                    ' still checks that the type matches.
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' net_amount and m_net_amount are separate cells. Writing one leaves the other
            ''' untouched, so any relation between them must be kept by whoever fills the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_amount() As Decimal
                Get
                    Try 
                        ' Zero is a real value here: a stored 0D is returned as 0D, and only
                        ' DBNull triggers the exception.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_net_amount is read and guarded exactly like net_amount but has its own IsNull and
            ''' SetNull pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' unit is nullable. Use IsunitNull to tell an empty cell from 0D before doing any
            ''' arithmetic with the value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property unit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' currency has no null guard and no null helpers, so like client_code it is expected
            ''' to be set on every row; a DBNull cell raises a plain InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' currency_rate is a nullable Decimal. Rows that leave it empty need
            ''' Iscurrency_rateNull checked first, or any calculation that reads it will throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency_rate() As Decimal
                Get
                    Try 
                        ' A rate of 7.8D comes back as 7.8D; no rounding happens in this accessor.
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_currency_rate is a second, independent rate cell with its own null pair; it is not
            ''' derived from currency_rate here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_currency_rate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntrie"& _ 
                                "s' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' remark is read without a guard, so an empty remark must be stored as an empty
            ''' string, not DBNull, or this getter throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property remark() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' type is nullable text, guarded and cleared like the other optional string columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property type() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' workflow_code may be DBNull; check Isworkflow_codeNull before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property workflow_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetWrapFeeJournalEntries'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ref_no is another unguarded string column with no null helpers, so it is assumed
            ''' present on every row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ref_no() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ip_address is optional and stored as plain text; this accessor does not check or
            ''' parse it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ip_address() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetWrapFeeJournalEntries' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only when the cell holds DBNull; an empty string counts as not null.
            ''' Calling this first avoids the StrongTypingException from UW_order_no.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUW_order_noNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUW_order_noNull()
                ' Convert.DBNull is the same object as DBNull.Value. After this write,
                ' IsUW_order_noNull returns True and the UW_order_no getter throws until a new
                ' value is assigned.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFECodeNull() As Boolean
                ' Example: after BFECode = "", this returns False; only SetBFECodeNull or a DBNull
                ' loaded into the row makes it True.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFECodeNull()
                ' Clearing goes through the indexer too, so it raises the same column-change
                ' events as a normal write.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Use this before the branch getter, because that getter has no default for a
                ' missing value.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isfund_idNull() As Boolean
                ' Returns True for rows loaded with no fund_id, letting callers skip fund-specific
                ' handling without catching exceptions.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setfund_idNull()
                ' Stores DBNull in fund_id; the column must allow nulls or the write is rejected.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isfund_currencyNull() As Boolean
                ' Guards the fund_currency getter, which otherwise throws on an empty cell.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setfund_currencyNull()
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsnavNull() As Boolean
                ' Example: after SetnavNull this returns True; after nav = 0D it returns False,
                ' because zero is a value, not null.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetnavNull()
                ' Writes DBNull into nav, after which reading nav throws StrongTypingException.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isnet_amountNull() As Boolean
                ' Guards net_amount; test this before summing amounts so that empty rows are
                ' skipped instead of throwing.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setnet_amountNull()
                ' Writes DBNull into net_amount only; m_net_amount keeps its own value.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_net_amountNull() As Boolean
                ' Tests m_net_amount separately, since either amount cell can be empty while the
                ' other is filled.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_net_amountNull()
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsunitNull() As Boolean
                ' Returns True only for DBNull in unit; a stored 0D is reported as not null.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetunitNull()
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Iscurrency_rateNull() As Boolean
                ' Guards currency_rate; a caller converting amounts should test this before
                ' reading the rate.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setcurrency_rateNull()
                ' Clears currency_rate to DBNull; m_currency_rate is not touched.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_currency_rateNull() As Boolean
                ' Same check for m_currency_rate, against its own column object.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_currency_rateNull()
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IstypeNull() As Boolean
                ' Returns True when type holds DBNull; the type getter would throw for that row.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SettypeNull()
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isworkflow_codeNull() As Boolean
                ' Tests workflow_code so that rows without a workflow can be told apart before the
                ' getter is used.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setworkflow_codeNull()
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isip_addressNull() As Boolean
                ' Tests ip_address for DBNull; an empty string is reported as present.
                Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setip_addressNull()
                ' Writes DBNull into ip_address, the last nullable column in this row.
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GetCNDNJournalEntriesRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' CNDN rows are built by their owning table through a DataRowBuilder, not by outside
            ''' callers, which is why this constructor is Friend.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to its table, so Me.Table is only usable
                ' after this call; that is why this must come first.
                MyBase.New(rb)
                ' The typed table is cast once and kept, so that every accessor below can reach
                ' its column objects directly. If the row's table were not a
                ' SELDALIX_GetCNDNJournalEntriesDataTable, this cast would throw
                ' InvalidCastException.
                Me.tableSELDALIX_GetCNDNJournalEntries = CType(Me.Table,SELDALIX_GetCNDNJournalEntriesDataTable)
            End Sub
            
            ''' <summary>
            ''' Uses the CNDN table's OP_PK_ID column object, which is a different column from the
            ''' wrap-fee table's, even though the two share a name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    ' Unguarded like the wrap-fee OP_PK_ID: a DBNull cell raises
                    ' InvalidCastException directly.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UW_order_no on CNDN rows is nullable and guarded, matching the wrap-fee row's
            ''' handling.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names SELDALIX_GetCNDNJournalEntries, so errors from the two
                        ' row types can be told apart in logs.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetCNDNJournalEntries' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_code is read without a guard here as well, so CNDN rows are also expected to
            ''' carry it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BFECode is optional on CNDN rows; a null cell surfaces as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFECode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetCNDNJournalEntries' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' branch follows the same guarded read and plain write as the other optional CNDN
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetCNDNJournalEntries' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_id is optional on CNDN rows; reading an empty cell throws StrongTypingException
            ''' rather than returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetCNDNJournalEntries' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Writing fund_id stores the string in this row only; the wrap-fee table's
                    ' fund_id column is unaffected.
                    Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
