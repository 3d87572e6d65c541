' Exposes the columns of a SELDALIX_MstClient2 row as typed String and Integer properties, each
' bound to one DataColumn reached through the row's tableSELDALIX_MstClient2 member. Every getter
' reads the cell through DataRow's indexer and converts it with CType. When the cell holds DBNull,
' that conversion throws InvalidCastException, which is rethrown as StrongTypingException naming
' the column and table. Every setter writes straight back through the same indexer, so DataRow's
' own conversion, constraint checks, change events and RowState tracking govern writes. The row
' class keeps no state of its own; all values live in the DataRow storage.
Option Strict Off
Option Explicit On

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClient2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode tells the debugger, with Just My Code enabled, to treat this
        ''' accessor as non-user code and step over it, so stepping into a property read lands back
        ''' in the calling code; every property below carries the same attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelCode2() As String
            Get
                ' Only InvalidCastException is caught; reading from a row in the Deleted state
                ' makes DataRow's indexer throw DeletedRowInaccessibleException, which passes
                ' through unchanged because the Catch does not match it.
                Try 
                    ' With Option Strict Off, CType from Object to String goes through the Visual
                    ' Basic runtime conversion: a stored String is returned as is, but
                    ' DBNull.Value is not turned into Nothing and instead raises
                    ' InvalidCastException.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelCode2Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException, and the fixed
                    ' message names both column RelCode2 and table SELDALIX_MstClient2, so a
                    ' handler can identify the empty cell from the message alone.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelCode2' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through DataRow's indexer raises the table's ColumnChanging event before
                ' the store and ColumnChanged after it; outside BeginEdit an Unchanged row becomes
                ' Modified immediately, while an Added row stays Added.
                Me(Me.tableSELDALIX_MstClient2.RelCode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelName3() As String
            Get
                Try 
                    ' Reading raises no table events and leaves RowState untouched, so these
                    ' getters can be called from ColumnChanged or RowChanged handlers of the same
                    ' table without re-entering them.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelName3Column),String)
                Catch e As Global.System.InvalidCastException
                    ' Example: a new row whose RelName3 column still has the default DefaultValue
                    ' of DBNull.Value throws here, with a message ending in 'is DBNull.' and the
                    ' InvalidCastException as its inner exception; to avoid that, test
                    ' DataRow.IsNull with the same column first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelName3' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' No conversion or validation happens in the setter itself; the DataRow converts
                ' the value to the column's DataType and enforces its constraints, such as
                ' MaxLength on string columns or unique keys, and throws from this line when one
                ' is violated.
                Me(Me.tableSELDALIX_MstClient2.RelName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelCode3() As String
            Get
                Try 
                    ' Between BeginEdit and EndEdit the indexer returns the proposed value, so a
                    ' getter called mid-edit already sees what a setter just wrote, even though
                    ' EndEdit has not yet committed it.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelCode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelCode3' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit this write lands in the proposed version and CancelEdit
                ' discards it; outside an edit it replaces the current version at once, and for a
                ' previously accepted row the prior Original stays available until the next
                ' AcceptChanges or RejectChanges.
                Me(Me.tableSELDALIX_MstClient2.RelCode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelName4() As String
            Get
                Try 
                    ' The getter reads live row storage on every call rather than caching, so its
                    ' result tracks any later setter call, RejectChanges or merge that alters this
                    ' row.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelName4' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RelName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelCode4() As String
            Get
                Try 
                    ' Indexing by the DataColumn object avoids the name lookup of DataRow's string
                    ' indexer; DataRow throws ArgumentException if the column object belongs to a
                    ' different table than this row.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RelCode4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelCode4' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' RejectChanges on this row or its table restores the Original version and undoes
                ' this write; AcceptChanges instead makes the written value the new Original.
                Me(Me.tableSELDALIX_MstClient2.RelCode4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCode1() As String
            Get
                Try 
                    ' BankCode1 to BankAcctNo3 are numbered code and account-number pairs kept in
                    ' separate columns; nothing in these accessors ties a pair together, so
                    ' writing BankCode2 leaves BankAcctNo2 as it was, DBNull included.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCode1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAcctNo1() As String
            Get
                Try 
                    ' The account number is stored and returned as a String, so characters such as
                    ' leading zeros or separators come back exactly as written; CType performs no
                    ' numeric parsing on this path.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankAcctNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAcctNo1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankAcctNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCode2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankCode2Column),String)
                Catch e As Global.System.InvalidCastException
                    ' Example: reading BankCode2 on a row whose BankCode2 cell holds DBNull throws
                    ' StrongTypingException naming 'BankCode2', even if BankCode1 is filled, so
                    ' callers can tell which numbered slot was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCode2' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankCode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAcctNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankAcctNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAcctNo2' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row from the table's NewRow that is still Detached, this write only sets
                ' the cell; the row joins the table and its RowState becomes Added only when it is
                ' passed to Rows.Add.
                Me(Me.tableSELDALIX_MstClient2.BankAcctNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCode3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankCode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCode3' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankCode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAcctNo3() As String
            Get
                Try 
                    ' Each numbered slot is an independent lookup; reading BankAcctNo3 does not
                    ' touch BankCode3, so an empty cell in one slot does not stop another slot
                    ' from being read.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankAcctNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAcctNo3' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankAcctNo3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FatcaFrResidents through FatcaTIN are plain text columns with the same contract; they
        ''' return the stored text without trimming, parsing or format checks, so any format rules
        ''' are left to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaFrResidents() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaFrResidentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaFrResidents' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaFrResidentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaFrAddress() As String
            Get
                Try 
                    ' A row carrying DBNull in this column cannot be read through FatcaFrAddress
                    ' at all; only the typed getter fails, while DataRow.IsNull and the untyped
                    ' indexer still see the DBNull value.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaFrAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaFrAddress' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaFrAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaFrPOBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaFrPOBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaFrPOBirth' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaFrPOBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaFrPOBox() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaFrPOBoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaFrPOBox' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaFrPOBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaPAGrantFrAddr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaPAGrantFrAddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The & join only splits the literal across source lines; the resulting
                    ' message has the same form as the other properties and ends in 'is DBNull.'.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaPAGrantFrAddr' in table 'SELDALIX_MstClient2' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaPAGrantFrAddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaFrAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaFrAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaFrAccount' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaFrAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaFrTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaFrTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaFrTel' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaFrTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaTIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaTINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer-typed properties (FatcaNFFE, FatcaPFFI, FatcaExBO, FatcaW8BEN, FatcaW8BENE,
        ''' FatcaW9, FatcaRptAcc, NFTF, FatcaUSPortfolio) cannot express an empty cell in their
        ''' return type, so DBNull surfaces only as the StrongTypingException below, and a returned
        ''' 0 means the cell really holds 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaNFFE() As Integer
            Get
                Try 
                    ' CType from Object to Integer under Option Strict Off calls the runtime
                    ' integer conversion: a boxed Integer 1 in the cell returns 1, while
                    ' DBNull.Value raises InvalidCastException and is rewrapped below.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaNFFEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaNFFE' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed into Object for the indexer, and the DataRow stores it
                ' under the column's DataType; because an Integer argument can never be Nothing,
                ' this setter has no way to empty the cell.
                Me(Me.tableSELDALIX_MstClient2.FatcaNFFEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaPFFI() As Integer
            Get
                Try 
                    ' Code that wants to treat an empty FatcaPFFI cell as a default such as 0 must
                    ' check DataRow.IsNull before calling this getter, because the getter itself
                    ' never substitutes a value.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaPFFIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaPFFI' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaPFFIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaMFIGIIN() As String
            Get
                Try 
                    ' Unlike the Integer properties on either side, this property and the next
                    ' three GIIN-suffixed ones return the stored text unchanged, with no
                    ' normalisation of case or spacing.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaMFIGIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaMFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaMFIGIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaFFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaFFIGIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaFFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaFFIGIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaRFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaRFIGIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaRFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaRFIGIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaCFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaCFIGIINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaCFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaCFIGIINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaExBO() As Integer
            Get
                Try 
                    ' This uses the same Integer conversion as FatcaNFFE: any boxed Integer,
                    ' negatives included, is returned unchanged, and the getter applies no range
                    ' check.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaExBOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaExBO' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaExBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaW8BEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaW8BENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaW8BEN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaW8BENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaW8BENE() As Integer
            Get
                Try 
                    ' FatcaW8BEN, FatcaW8BENE and FatcaW9 map to three separate columns; setting
                    ' one does not clear or adjust the others, so any exclusivity between them is
                    ' not enforced by these accessors.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaW8BENEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaW8BENE' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaW8BENEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaW9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaW9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaW9' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaW9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaSignedDate() As String
            Get
                Try 
                    ' The property is typed String, so it returns the stored text unparsed; any
                    ' date interpretation or culture handling happens outside this accessor.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaSignedDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaSignedDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaSignedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaRptAcc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaRptAccColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaRptAcc' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaRptAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NFTF() As Integer
            Get
                Try 
                    ' NFTF has no Fatca prefix but follows exactly the same Integer contract as
                    ' the Fatca flags, including the DBNull-to-StrongTypingException rule.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.NFTFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NFTF' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.NFTFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaUSPortfolio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.FatcaUSPortfolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FatcaUSPortfolio' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.FatcaUSPortfolioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankTransferor1 to BankTransferor3 are numbered String slots kept in their own columns;
        ''' nothing here links slot n of this set to slot n of the BankCode or BankAcctNo sets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankTransferor1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankTransferor1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' As at FatcaPAGrantFrAddr, the & only continues the literal onto the next
                    ' line; the message still names BankTransferor1 and reads 'is DBNull.'.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankTransferor1' in table 'SELDALIX_MstClient2' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankTransferor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankTransferor2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankTransferor2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankTransferor2' in table 'SELDALIX_MstClient2' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankTransferor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankTransferor3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankTransferor3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankTransferor3' in table 'SELDALIX_MstClient2' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                ' As with every setter here, the write takes effect immediately unless the row is
                ' inside BeginEdit, and a constraint or type-conversion failure surfaces as an
                ' exception from this assignment.
                Me(Me.tableSELDALIX_MstClient2.BankTransferor3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
