' Gives typed, per-column access to rows of three tables in the DsProGenFo dataset: an OP_ip null
' check and clear for the MstClient2 row, the client bank record row, and the opening columns of
' the trust row. Each row keeps a typed reference to its owning table, set in its Friend
' constructor, and uses that table's DataColumn objects to index the row. Each shown property
' getter converts the cell to String and turns the InvalidCastException raised for a DBNull cell
' into a StrongTypingException. Callers are expected to test the matching IsXNull function before
' reading a column that may be empty, and to use SetXNull to clear a column to DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClient2Row
        Inherits DataRow
        
        ''' <summary>
        ''' Returns True when the OP_ip cell of this MstClient2 row holds DBNull, by asking
        ''' DataRow.IsNull with the column object found through tableSELDALIX_MstClient2, so that
        ''' field must already refer to the row's own table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.OP_ipColumn)
        End Function
        
        ''' <summary>
        ''' Clears OP_ip by writing DBNull; inside a BeginEdit block the change stays in the
        ''' proposed version until EndEdit or CancelEdit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            Me(Me.tableSELDALIX_MstClient2.OP_ipColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SELDALIX_MstClntFBankRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor and only read
        ''' afterwards; every accessor below gets its DataColumn from it, so the row is indexed by
        ''' column object instead of by a column-name string.
        ''' </summary>
        Private tableSELDALIX_MstClntFBank As SELDALIX_MstClntFBankDataTable
        
        ''' <summary>
        ''' This constructor is Friend and takes a DataRowBuilder, which user code cannot create.
        ''' Rows therefore come from the owning table, not from New. The cast below throws
        ''' InvalidCastException if the row's table is not an SELDALIX_MstClntFBankDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first because it attaches the row to its table, and
            ' the next line reads that table back through Me.Table.
            MyBase.New(rb)
            ' Caching the cast here means no accessor repeats it, and a row placed in any other
            ' table type fails at construction instead of at its first property access.
            Me.tableSELDALIX_MstClntFBank = CType(Me.Table,SELDALIX_MstClntFBankDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                ' Me(column) returns Object, and CType applies VB's String conversion to it; for a
                ' DBNull cell that conversion throws InvalidCastException, which the Catch below
                ' turns into a typed error.
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn),String)
                Catch e As InvalidCastException
                    ' The original exception is kept as InnerException, and the message names both
                    ' the column and the table so a failing read can be traced to one field in
                    ' logs.
                    Throw New StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through DataRow's indexer, which checks the value against
                ' the column's type and constraints and raises the table's ColumnChanging and
                ' ColumnChanged events; to empty the cell, Setclient_codeNull writes DBNull
                ' explicitly.
                Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    ' Example: for a row loaded with client_name empty in the source,
                    ' Isclient_nameNull returns True and this read throws StrongTypingException,
                    ' so the safe pattern is to read client_name only after that check returns
                    ' False.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing a value on an Unchanged row marks it Modified, so this setter is what
                ' makes the row show up in a later GetChanges or adapter update.
                Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Try 
                    ' The currency text is returned as stored, with no parsing, trimming or code
                    ' validation in this accessor.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.currencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'currency' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.currencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_code() As String
            Get
                Try 
                    ' bank_code and bank_subcode are separate columns with separate null flags, so
                    ' one can hold a value while the other is DBNull and throws on read.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_subcode() As String
            Get
                Try 
                    ' Reading bank_subcode does not depend on bank_code; each getter touches only
                    ' its own column.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_subcode' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_name() As String
            Get
                Try 
                    ' Same DBNull rule as the other columns: an empty bank_name raises
                    ' StrongTypingException instead of returning Nothing or an empty string.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_acc() As String
            Get
                Try 
                    ' The account value is handled as a String throughout, so any leading zeros in
                    ' the stored text are returned as they are.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_acc' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr1() As String
            Get
                Try 
                    ' The five address lines are independent columns; code that joins them into
                    ' one address must test each Isbank_addrNNull first, because an empty line
                    ' throws here instead of yielding an empty string.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_addr1' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_addr2' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr3() As String
            Get
                Try 
                    ' Same pattern as the other address lines; the only difference is the column
                    ' object taken from the cached table.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_addr3' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr4() As String
            Get
                Try 
                    ' A setter assignment to this line does not touch the other address columns,
                    ' so clearing an address means calling each SetXNull separately.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_addr4' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr5() As String
            Get
                Try 
                    ' Last of the five address lines; no accessor here checks that the lines are
                    ' filled in order.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'bank_addr5' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property int_bank_code() As String
            Get
                Try 
                    ' The int_bank columns form a second set of bank code, name and account next
                    ' to the bank_ columns; nothing in this row links or checks the two sets
                    ' against each other.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'int_bank_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property int_bank_name() As String
            Get
                Try 
                    ' Read rule as elsewhere: check Isint_bank_nameNull before reading, or expect
                    ' StrongTypingException on an empty cell.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'int_bank_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property int_bank_acc() As String
            Get
                Try 
                    ' Returned as the raw stored String, the same way as bank_acc.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'int_bank_acc' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_ip() As String
            Get
                Try 
                    ' OP_ip goes through the same string conversion and null check as the bank
                    ' columns, with no format check in this accessor.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            ' IsNull tests the row's current version of the cell, so a value assigned in the
            ' current edit counts even before AcceptChanges.
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.client_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            ' System.Convert.DBNull is the DBNull.Value singleton; if the column's AllowDBNull is
            ' False, DataRow rejects this write with NoNullAllowedException instead of storing it.
            Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.client_nameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_nameNull()
            Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscurrencyNull() As Boolean
            ' The usual guard before reading currency: when this returns True, the currency getter
            ' would throw.
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.currencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcurrencyNull()
            ' After this call IscurrencyNull returns True and the currency getter throws until a
            ' new value is assigned.
            Me(Me.tableSELDALIX_MstClntFBank.currencyColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_codeNull()
            Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_subcodeNull() As Boolean
            ' Needed separately from Isbank_codeNull because the two code columns can be empty
            ' independently.
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_subcodeNull()
            Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_nameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_nameNull()
            ' Clearing bank_name marks an Unchanged row Modified, the same as assigning a new name
            ' through the property.
            Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_accNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_accColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_accNull()
            Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr1Null() As Boolean
            ' One of five address null checks; each covers exactly one line.
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr1Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr2Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr2Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr3Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr3Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr4Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr4Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr4Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr5Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr5Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr5Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isint_bank_codeNull() As Boolean
            ' Checks only int_bank_code; int_bank_name and int_bank_acc need their own checks.
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setint_bank_codeNull()
            Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isint_bank_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setint_bank_nameNull()
            Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isint_bank_accNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setint_bank_accNull()
            ' Writes DBNull to int_bank_acc alone; the bank_acc column is left unchanged.
            Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            ' Same check as the MstClient2 row's IsOP_ipNull, but done through this row's own
            ' table reference and column.
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.OP_ipColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            ' Clears OP_ip for this bank row only; rows of other tables keep their own OP_ip
            ' values.
            Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_TrnTrustRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning SELDALIX_TrnTrust table, used the same way as the bank
        ''' row's table field: set once by the constructor and read by every accessor.
        ''' </summary>
        Private tableSELDALIX_TrnTrust As SELDALIX_TrnTrustDataTable
        
        ''' <summary>
        ''' This constructor follows the same rule as the bank row: only the owning table creates
        ''' rows. The cast throws InvalidCastException if that table is not an
        ''' SELDALIX_TrnTrustDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The row is attached to its table here, before the cast below reads Me.Table.
            MyBase.New(rb)
            ' A row built for any other table type fails at this cast with InvalidCastException.
            Me.tableSELDALIX_TrnTrust = CType(Me.Table,SELDALIX_TrnTrustDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property trust_no() As String
            Get
                Try 
                    ' trust_no comes back as String through the same
                    ' DBNull-to-StrongTypingException rule as the other columns.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.trust_noColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'trust_no' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.trust_noColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    ' This row has its own client_code column, separate from the bank row's
                    ' client_code; these accessors do not look up or compare one against the
                    ' other.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.client_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'client_code' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.client_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    ' For an empty branch cell this conversion throws, and the Catch rewraps it
                    ' with the column and table names.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.branchColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'branch' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.branchColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    ' BFECode is read as String with the same null rule; it is not checked against
                    ' BFESubCode.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFESubCode() As String
            Get
                Try 
                    ' BFESubCode has its own null state and can be empty while BFECode holds a
                    ' value.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BFESubCode' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment raises the table's column-change events and marks an Unchanged
                ' row Modified, the same as the other setters.
                Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
