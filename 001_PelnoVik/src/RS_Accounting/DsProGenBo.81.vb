' Provides strongly typed access to three tables of a DataSet subclass, with each nested row class
' exposing one property per column that reads and writes the cell through the DataRow indexer,
' using the column objects of the owning typed table. The row constructors cast Me.Table once and
' keep it in a field, and every accessor then reaches its DataColumn through that field, so all
' rows of one table share the same column objects. Getters wrapped in Try convert the
' InvalidCastException raised when the cell holds DBNull into a StrongTypingException that names
' the column and table. Each wrapped column comes with an Is...Null check, which callers should
' use before reading, and most also have a Set...Null method that writes DBNull back. Getters
' without the wrapper let a DBNull cell surface as the bare InvalidCastException.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class FENNODEX_AIMS_NAVRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code, so
        ''' a failing read is reported at the caller's line rather than inside the property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The Try covers only the conversion, so the catch can only see failures from
                ' converting the stored object to String, and in practice that means a DBNull
                ' cell.
                Try 
                    ' Indexing by the DataColumn object reads the row's current version of the
                    ' cell and skips a lookup by column name.
                    Return CType(Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    ' Example: after SetqFundCodeNull the cell holds DBNull, CType(DBNull, String)
                    ' throws InvalidCastException, and the caller gets this StrongTypingException
                    ' with the cast error kept as InnerException, so call IsqFundCodeNull before
                    ' reading.
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'FENNODEX_AIMS_NAV' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer stores the value in the row's current version and
                ' raises the table's ColumnChanging and ColumnChanged events, so handlers on the
                ' table see every assignment made here.
                Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no Try, so reading a DBNull cell throws the raw InvalidCastException
        ''' from CType rather than a StrongTypingException naming the column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                ' The conversion yields a Decimal for a stored numeric value and fails on DBNull,
                ' which propagates unchanged to the caller.
                Return CType(Me(Me.tableFENNODEX_AIMS_NAV.NAVColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed into the cell as given, and no rounding or scaling happens
                ' in this class.
                Me(Me.tableFENNODEX_AIMS_NAV.NAVColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                ' Same guarded read as qFundCode: only the conversion sits inside the Try, so
                ' nothing else can raise the typed exception.
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn),String)
                Catch e As InvalidCastException
                    ' Reached when the cell is DBNull, for example after SetFundCurrencyNull, so
                    ' check IsFundCurrencyNull first when the currency may be absent.
                    Throw New StrongTypingException("The value for column 'FundCurrency' in table 'FENNODEX_AIMS_NAV' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment is not checked against any list of currencies here, so any string
                ' the column accepts is stored as is.
                Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with the qFundCode getter: a True result means reading qFundCode would throw
        ''' StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            ' DataRow.IsNull tests the current version of the cell for DBNull, so a value just
            ' assigned counts at once, before AcceptChanges.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so after this call
            ' IsqFundCodeNull returns True and the qFundCode getter throws.
            Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            ' True here means the FundCurrency getter would throw, so callers can pick a fallback
            ' instead of catching the exception.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            ' This is the only way in this class to clear FundCurrency back to DBNull, since the
            ' typed setter takes a String value.
            Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FENNODEX_AIMS_TSCFRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed row of FENNODEX_AIMS_TSCF holding one field value per security. All six columns
        ''' are read through the null-checking wrapper and each has an Is...Null and Set...Null
        ''' pair, so any of them may legitimately hold DBNull.
        ''' </summary>
        Private tableFENNODEX_AIMS_TSCF As FENNODEX_AIMS_TSCFDataTable
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly, so rows come from the typed
        ''' table's row factory and not from callers with their own builder.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' This must follow MyBase.New, because the base constructor attaches the row to the
            ' table carried by the DataRowBuilder and Me.Table is only meaningful after that. The
            ' cast throws InvalidCastException if the builder belongs to a table of another type,
            ' so rows built here must come from a FENNODEX_AIMS_TSCFDataTable.
            Me.tableFENNODEX_AIMS_TSCF = CType(Me.Table,FENNODEX_AIMS_TSCFDataTable)
        End Sub
        
        ''' <summary>
        ''' FieldID is read through the same guarded conversion, so a DBNull cell reports the column
        ''' and table by name in the exception message.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FieldID() As String
            Get
                Try 
                    ' The result is whatever string the cell holds, with no trimming or validation
                    ' of the identifier.
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FieldID' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityIdType() As String
            Get
                Try 
                    ' Read together with SecurityID: the two values are separate cells, and either
                    ' can be DBNull while the other is set, so test each with its own Is...Null
                    ' method.
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecurityIdType' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityID() As String
            Get
                Try 
                    ' Any string in the cell is returned as is, and only DBNull falls through to
                    ' the catch.
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecurityID' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountName() As String
            Get
                Try 
                    ' Guarded like the other string columns of this row, so the caller must check
                    ' IsAccountNameNull when the account may be missing.
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountName' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NumericValue is a nullable Decimal column, so the Try is needed here too, unlike the
        ''' unguarded NAV getter of the other row.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumericValue() As Decimal
            Get
                Try 
                    ' Example: a cell holding 12.5 returns 12.5D, while a DBNull cell throws
                    ' InvalidCastException, which the catch below rewraps.
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NumericValue' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CharValue is typed Decimal in both directions, so reads convert the cell to Decimal and
        ''' writes store a Decimal.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CharValue() As Decimal
            Get
                Try 
                    ' A DBNull cell fails this conversion and is rewrapped below, so check
                    ' IsCharValueNull before reading.
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CharValue' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFieldIDNull() As Boolean
            ' Guard for FieldID: True means the FieldID getter would throw StrongTypingException.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFieldIDNull()
            ' Writing DBNull goes through the indexer like a normal assignment, so the table's
            ' change events fire and the row state changes.
            Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityIdTypeNull() As Boolean
            ' Guard for SecurityIdType, checked against the row's current version.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityIdTypeNull()
            ' Clears only SecurityIdType and leaves SecurityID as it is, so the two can go out of
            ' step.
            Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityIDNull() As Boolean
            ' Guard for SecurityID, independent of the SecurityIdType check.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityIDNull()
            Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNameNull() As Boolean
            ' Guard for AccountName; a True result means the getter would throw.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNameNull()
            ' Sets AccountName to DBNull, after which IsAccountNameNull returns True.
            Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumericValueNull() As Boolean
            ' The only way to tell whether NumericValue is absent without catching an exception,
            ' since the getter cannot return a value for DBNull.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumericValueNull()
            ' Writes DBNull, which marks the value as absent; this is not the same as storing 0D.
            Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCharValueNull() As Boolean
            ' Guard for CharValue, checked against the current version of the cell.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCharValueNull()
            ' Clears CharValue to DBNull, so the next read of CharValue throws until a Decimal is
            ' assigned again.
            Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_GetCNDNJournalEntriesRow
        Inherits DataRow
        
        ''' <summary>
        ''' Only reachable from inside the assembly, so rows are created through the typed table's
        ''' own row factory.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Same ordering rule as the other typed rows: the base constructor runs first so
            ' Me.Table is set, and the cast fails unless the builder belongs to an
            ' SELDALIX_GetCNDNJournalEntriesDataTable.
            Me.tableSELDALIX_GetCNDNJournalEntries = CType(Me.Table,SELDALIX_GetCNDNJournalEntriesDataTable)
        End Sub
        
        ''' <summary>
        ''' Read without a Try, so a DBNull in OP_PK_ID surfaces as a plain InvalidCastException;
        ''' callers get no typed message for this column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_PK_ID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UW_order_no may be DBNull, so reads are wrapped and IsUW_order_noNull is the guard to
        ''' use before reading.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UW_order_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn),String)
                Catch e As InvalidCastException
                    ' The message literal is split across two lines, but it joins into one string
                    ' naming the column and table.
                    Throw New StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetCNDNJournalEntries' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like OP_PK_ID, client_code is read with a bare cast and raises InvalidCastException
        ''' directly on DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    ' Guarded read: a DBNull BFECode is reported as StrongTypingException, and
                    ' IsBFECodeNull avoids the throw.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    ' Guarded read of branch; IsbranchNull is the check to make first.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_id() As String
            Get
                Try 
                    ' fund_id is returned as the stored string when present, and DBNull goes to
                    ' the catch.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_currency() As String
            Get
                Try 
                    ' fund_currency is a separate cell from currency on the same row, and each is
                    ' read and null-checked on its own terms.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetCNDNJournalEntries' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nav() As Decimal
            Get
                Try 
                    ' Guarded Decimal conversion: a stored number is returned as Decimal, and
                    ' DBNull becomes a StrongTypingException naming nav.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.navColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.navColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property net_amount() As Decimal
            Get
                Try 
                    ' net_amount is read as stored, and nothing here derives it from nav, unit or
                    ' any rate.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.net_amountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.net_amountColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_net_amount() As Decimal
            Get
                Try 
                    ' m_net_amount is a separate cell with its own null state, so a value in
                    ' net_amount does not mean this one is set.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_net_amountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetCNDNJournalEntries' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_net_amountColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unit() As Decimal
            Get
                Try 
                    ' unit is read with the same guarded Decimal conversion as the amount columns.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.unitColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.unitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' currency uses a bare cast, so DBNull here throws InvalidCastException rather than
        ''' StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.currencyColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.currencyColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency_rate() As Decimal
            Get
                Try 
                    ' currency_rate is returned as stored, and nothing here checks it against zero
                    ' or any range.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.currency_rateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetCNDNJournalEntries' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.currency_rateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_currency_rate() As Decimal
            Get
                Try 
                    ' m_currency_rate is held apart from currency_rate, and each column fails on
                    ' its own when DBNull.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_currency_rateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetCNDNJournalEntries' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_currency_rateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property remark() As String
            Get
                ' remark is read without a Try, so a DBNull remark throws InvalidCastException at
                ' the caller.
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.remarkColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.remarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets let the VB keyword Type serve as the property name, so callers write
        ''' row.type or row.[type].
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property [type]() As String
            Get
                Try 
                    ' Guarded read of the type column; DBNull becomes StrongTypingException.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.typeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'type' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.typeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property workflow_code() As String
            Get
                Try 
                    ' workflow_code is returned as the stored string, and only DBNull falls into
                    ' the catch.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.workflow_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetCNDNJournalEntries' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.workflow_codeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ref_no() As String
            Get
                ' ref_no uses a bare cast, like OP_PK_ID and client_code, and throws
                ' InvalidCastException on DBNull.
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.ref_noColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.ref_noColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ip_address() As String
            Get
                Try 
                    ' ip_address is stored and returned as a plain string, with no parsing or
                    ' format check in this class.
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.ip_addressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.ip_addressColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUW_order_noNull() As Boolean
            ' Guard for UW_order_no: True means the getter would throw StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUW_order_noNull()
            ' Stores DBNull, after which IsUW_order_noNull returns True until a new string is
            ' assigned.
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            ' Guard for BFECode, evaluated on the row's current version.
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            ' Clears BFECode to DBNull through the indexer, so the usual column-change events
            ' fire.
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            ' Guard for branch: True means reading the branch property would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn)
        End Function
        
    End Class
    
End Class
End Namespace
