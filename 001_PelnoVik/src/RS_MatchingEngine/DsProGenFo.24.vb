Option Strict Off
Option Explicit On

Imports System.Data

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClientRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code, so
        ''' a failure appears to come from the caller's line. All the properties below follow the
        ''' same pattern: the getter casts, and the setter writes straight to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                ' The indexer reads the row's default version. That is the proposed value between
                ' BeginEdit and EndEdit, and the current value otherwise. Reading a deleted row
                ' throws DeletedRowInaccessibleException, which is not caught here.
                Try 
                    ' CType from DBNull to String fails with InvalidCastException, so only a
                    ' DBNull cell throws. An empty string is returned as it is.
                    Return CType(Me(Me.tableSELDALIX_MstClient.client_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as the inner exception. To avoid the
                    ' throw, callers can test DataRow.IsNull on the same column before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored without any check in this class. The row raises its
                ' ColumnChanging and ColumnChanged events, and an attached Unchanged row becomes
                ' Modified. Inside BeginEdit, the value stays proposed until EndEdit.
                Me(Me.tableSELDALIX_MstClient.client_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GeneratedCodeAttribute only labels the member for tools such as code analysis and has no
        ''' effect at run time. DebuggerNonUserCode only changes how the debugger steps. Neither
        ''' changes what the property returns or stores.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property new_ic() As String
            Get
                ' The Try covers both the row indexer and the cast, but only InvalidCastException
                ' is handled. An ArgumentException from the indexer reaches the caller unwrapped,
                ' which happens when the column object does not belong to this row's table.
                Try 
                    ' This column is separate from old_ic. A DBNull here throws even when old_ic
                    ' holds a value, because neither getter falls back to the other.
                    Return CType(Me(Me.tableSELDALIX_MstClient.new_icColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException. A caller that already
                    ' catches DataException around its data-access code will therefore also catch
                    ' this null-column failure without a separate handler.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'new_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a Detached row, such as one from NewRow that is not yet added to the table,
                ' this write changes no RowState. On an Added row the state stays Added, and only
                ' an Unchanged row moves to Modified.
                Me(Me.tableSELDALIX_MstClient.new_icColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property old_ic() As String
            Get
                ' The column is reached through the table field as a DataColumn reference, not
                ' looked up by a name string. Changing the column's ColumnName at run time
                ' therefore does not break this accessor.
                Try 
                    ' This column is separate from new_ic. Reading one never consults the other.
                    Return CType(Me(Me.tableSELDALIX_MstClient.old_icColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this message are literal text and are not read
                    ' from the DataColumn. Renaming the column leaves the old name in the message
                    ' until this string is edited as well.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'old_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' On an attached row, the previous value is kept as the Original version until
                ' AcceptChanges runs. Calling RejectChanges after this write restores old_ic to
                ' what it was before.
                Me(Me.tableSELDALIX_MstClient.old_icColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property login_id() As String
            Get
                ' Me(...) is the DataRow default Item property, called with a DataColumn. The same
                ' read, cast and wrap shape repeats for every String column below, and only the
                ' column and the message text differ.
                Try 
                    ' No trimming or case folding happens on the way out. "Abc " and "abc" come
                    ' back as different strings, so any caller comparing login_id values must
                    ' normalize them itself.
                    Return CType(Me(Me.tableSELDALIX_MstClient.login_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'login_id' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' When the row is attached and not inside BeginEdit, this write checks any
                ' constraint the table defines on this column. A value that breaks a unique
                ' constraint raises ConstraintException from this setter.
                Me(Me.tableSELDALIX_MstClient.login_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    ' No format check happens on either side. Any string the column accepts is
                    ' stored and returned as written.
                    Return CType(Me(Me.tableSELDALIX_MstClient.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not trim either. Leading or trailing spaces passed in are stored
                ' and later returned as part of the address.
                Me(Me.tableSELDALIX_MstClient.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property home() As String
            Get
                Try 
                    ' The cast uses Visual Basic's conversion from Object to String. If the cell
                    ' held a boxed number instead of text, it would come back as that number's
                    ' text, for example 5 as "5", without throwing.
                    Return CType(Me(Me.tableSELDALIX_MstClient.homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'home' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler can replace e.ProposedValue, and the row then stores
                ' the handler's value instead of this one. Reading home right after the write may
                ' therefore not return what was assigned.
                Me(Me.tableSELDALIX_MstClient.homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mobile() As String
            Get
                Try 
                    ' Because this is kept as text, a leading zero or a plus sign survives the
                    ' round trip. A numeric column would drop a leading zero.
                    Return CType(Me(Me.tableSELDALIX_MstClient.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored exactly as given. "012-3456789" and "0123456789" are two
                ' different values to anything that compares them later.
                Me(Me.tableSELDALIX_MstClient.mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property office() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.officeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'office' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The home, mobile and office columns are written separately. Setting one leaves
                ' the others as they were, including any that hold DBNull.
                Me(Me.tableSELDALIX_MstClient.officeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gender() As String
            Get
                Try 
                    ' Any case or spelling passes through untouched. "M" and "m" are two distinct
                    ' stored values to code that tests this column.
                    Return CType(Me(Me.tableSELDALIX_MstClient.genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes to a DataRow are not synchronized. Two threads setting columns on the
                ' same row or table at the same time need locking of their own.
                Me(Me.tableSELDALIX_MstClient.genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dob() As String
            Get
                Try 
                    ' The column is text and nothing here parses it as a date. Comparisons are on
                    ' strings, so with a day-first layout "10/01/1990" orders before "9/01/1990".
                    Return CType(Me(Me.tableSELDALIX_MstClient.dobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing checks the text as a date. An impossible value such as "31/02/1990" is
                ' stored and read back unchanged.
                Me(Me.tableSELDALIX_MstClient.dobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property race() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.raceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'race' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.raceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bumi() As String
            Get
                Try 
                    ' Read and written with the same pattern as the other text columns. Nothing in
                    ' this class interprets its contents.
                    Return CType(Me(Me.tableSELDALIX_MstClient.bumiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bumi' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.bumiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property religion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.religionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'religion' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.religionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nationality() As String
            Get
                Try 
                    ' The nationality and country columns are separate, and nothing here checks
                    ' one against the other.
                    Return CType(Me(Me.tableSELDALIX_MstClient.nationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nationality' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.nationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property epf_no() As String
            Get
                Try 
                    ' Kept as text, so any leading zeros in the number are preserved exactly.
                    Return CType(Me(Me.tableSELDALIX_MstClient.epf_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'epf_no' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' A value given as "00123" is stored with both zeros. They are lost only if a
                ' caller converts the value to a number before passing it in.
                Me(Me.tableSELDALIX_MstClient.epf_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr1() As String
            Get
                Try 
                    ' The five address lines are independent columns. Nothing here joins them, and
                    ' a DBNull in one does not affect reading the others.
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr1' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing one address line leaves the other four untouched. Clearing a whole
                ' address means writing each of the five columns.
                Me(Me.tableSELDALIX_MstClient.addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr2() As String
            Get
                Try 
                    ' A DBNull in addr2 throws here even when addr1 holds text. Callers that build
                    ' a full address should test IsNull for each line before reading it.
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr2' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr3' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr4' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property addr5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.addr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr5' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.addr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property postcode() As String
            Get
                Try 
                    ' Stored as String, so "01000" stays "01000". Held as an Integer it would come
                    ' back as 1000.
                    Return CType(Me(Me.tableSELDALIX_MstClient.postcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'postcode' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is a String. A caller with Option Strict Off that passes the
                ' Integer 1000 has it converted to "1000" before it arrives, so a leading zero
                ' must already be in the text.
                Me(Me.tableSELDALIX_MstClient.postcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property state() As String
            Get
                Try 
                    ' The state, city and country columns are independent. Nothing here checks
                    ' that a city belongs to the stated state or country.
                    Return CType(Me(Me.tableSELDALIX_MstClient.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property country() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'country' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property status() As String
            Get
                Try 
                    ' No list of allowed values is enforced here. Any string stored is returned
                    ' unchanged.
                    Return CType(Me(Me.tableSELDALIX_MstClient.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The ColumnChanging event runs before the value is stored. If a handler throws,
                ' the exception surfaces from this setter and the row keeps its previous value.
                Me(Me.tableSELDALIX_MstClient.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppa_no() As String
            Get
                Try 
                    ' Read as stored text. No prefix, padding or check digit is added or stripped
                    ' on the way out.
                    Return CType(Me(Me.tableSELDALIX_MstClient.ppa_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ppa_no' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.ppa_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clnt_type() As String
            Get
                Try 
                    ' Callers compare this as plain text, and no enumeration backs the property. A
                    ' new type value therefore needs no change in this class.
                    Return CType(Me(Me.tableSELDALIX_MstClient.clnt_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clnt_type' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.clnt_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property epf_disbursement_date() As String
            Get
                Try 
                    ' This is text, not a DateTime. Callers must parse it themselves, and its
                    ' layout depends only on what was stored.
                    Return CType(Me(Me.tableSELDALIX_MstClient.epf_disbursement_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two lines only for length. At run time it reads
                    ' the same as the other columns' messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'epf_disbursement_date' in table 'SELDALIX_MstClient' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Any layout is accepted. Values written by code that uses different date formats
                ' end up mixed in the same column, and parsing them back requires knowing each
                ' layout.
                Me(Me.tableSELDALIX_MstClient.epf_disbursement_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property annual_income() As String
            Get
                Try 
                    ' The income is held as a String, so any arithmetic needs parsing by the
                    ' caller. For example, "85,000" parses as 85000 only under a culture whose
                    ' group separator is a comma.
                    Return CType(Me(Me.tableSELDALIX_MstClient.annual_incomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'annual_income' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning "" stores an empty string, not DBNull. The getter then returns ""
                ' without throwing, and a caller's numeric parse of that text fails.
                Me(Me.tableSELDALIX_MstClient.annual_incomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property si() As Integer
            Get
                ' CType from Object to Integer goes through the Visual Basic runtime conversion,
                ' so a boxed 7 returns 7. A boxed Double would be rounded to the nearest even
                ' integer, so 2.5 gives 2 and 3.5 gives 4. A value outside the Integer range
                ' raises OverflowException, which this Try does not catch.
                Try 
                    ' An Integer getter does not turn DBNull into 0. A DBNull cell throws
                    ' StrongTypingException, so a stored 0 and a missing value stay
                    ' distinguishable.
                    Return CType(Me(Me.tableSELDALIX_MstClient.siColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The catch does not check why the conversion failed. Every
                    ' InvalidCastException from the cast gets this same DBNull message, including
                    ' one raised because a text cell does not parse as a number.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'si' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is an Integer, so this setter cannot store DBNull. Assigning
                ' Nothing in Visual Basic gives 0, which is then written as an ordinary value.
                Me(Me.tableSELDALIX_MstClient.siColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskProfile() As String
            Get
                Try 
                    ' Returned as stored, with no range or category check in this class.
                    Return CType(Me(Me.tableSELDALIX_MstClient.RiskProfileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskProfile' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored without being mapped to any category. A new profile label
                ' needs no change here, and it also gets no checking.
                Me(Me.tableSELDALIX_MstClient.RiskProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property res_own_ship() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.res_own_shipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'res_own_ship' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.res_own_shipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property no_depend() As Integer
            Get
                Try 
                    ' Zero is a valid stored count and reads back as 0. Only DBNull raises the
                    ' typing error.
                    Return CType(Me(Me.tableSELDALIX_MstClient.no_dependColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no_depend' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Negative values are not rejected here. Whatever Integer is passed is written to
                ' the row.
                Me(Me.tableSELDALIX_MstClient.no_dependColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property self_employed() As Integer
            Get
                Try 
                    ' This is typed as Integer, not Boolean, and no 0/1 restriction applies here.
                    ' A stored 2 reads back as 2.
                    Return CType(Me(Me.tableSELDALIX_MstClient.self_employedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'self_employed' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with the other Integer setters, a Nothing source stores 0, not DBNull.
                Me(Me.tableSELDALIX_MstClient.self_employedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property occupation() As String
            Get
                Try 
                    ' The occupation and Employer columns are separate. Reading one never depends
                    ' on the other being set.
                    Return CType(Me(Me.tableSELDALIX_MstClient.occupationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'occupation' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.occupationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Employer() As String
            Get
                Try 
                    ' The column name starts with a capital letter, unlike most others here. The
                    ' getter and setter must keep using EmployerColumn and not a name built from
                    ' the property.
                    Return CType(Me(Me.tableSELDALIX_MstClient.EmployerColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message uses the capitalized name 'Employer', matching the column. A
                    ' case-sensitive search of logs for the lowercase form will not find it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employer' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds() As String
            Get
                Try 
                    ' This column and source_of_funds_remarks are independent. Either can be
                    ' DBNull while the other holds text.
                    Return CType(Me(Me.tableSELDALIX_MstClient.source_of_fundsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'source_of_funds' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing source_of_funds does not touch source_of_funds_remarks. An old remark
                ' stays on the row after the main value changes.
                Me(Me.tableSELDALIX_MstClient.source_of_fundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds_remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The split inside "DBNull" only joins two literals. The message text is
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'source_of_funds_remarks' in table 'SELDALIX_MstClient' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Nothing in this class limits the length of the text. If the column defines a
                ' MaxLength, the DataRow enforces it on this write and throws ArgumentException
                ' when the text is longer.
                Me(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
