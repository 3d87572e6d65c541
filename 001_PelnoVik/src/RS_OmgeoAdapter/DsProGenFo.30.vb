' Gives typed, per-column access to the rows of three tables held in the DsProGenFo data set: the
' last null helpers of the client row, a complete row class for a client's foreign bank details,
' and a trust transaction row. Each row class keeps a reference to its own typed table, cast once
' in its constructor, and every accessor reads or writes one cell through that table's column
' object. Getters turn a DBNull cell into a StrongTypingException, so a caller checks the matching
' Is...Null function before reading and calls the Set...Null method to clear a cell. Option
' Explicit On requires every variable to be declared.
Option Strict Off
Option Explicit On



Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClient2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull through the row indexer, which is the value DataRow.IsNull looks for; an
        ''' empty string or Nothing would not mark the cell as missing in the same way. Like every
        ''' indexer write, it raises the table's ColumnChanging and ColumnChanged events, and it
        ''' throws if the column is read-only or does not allow nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncProvRelNull()
            Me(Me.tableSELDALIX_MstClient2.IncProvRelColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the EPFSS cell holds DBNull; an empty string or a zero is a value
        ''' and gives False. IsNull reads the row's default version, so calling it on a deleted row
        ''' throws instead of returning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEPFSSNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.EPFSSColumn)
        End Function
        
        ''' <summary>
        ''' Clears EPFSS by storing DBNull; afterwards IsEPFSSNull returns True until a new value is
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEPFSSNull()
            Me(Me.tableSELDALIX_MstClient2.EPFSSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this before reading SI_asset_dec through any typed getter that turns DBNull into an
        ''' exception, as the getters of the foreign bank row below do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSI_asset_decNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.SI_asset_decColumn)
        End Function
        
        ''' <summary>
        ''' After this call the cell holds DBNull rather than a default such as zero, so code that
        ''' sums or compares this column has to test IsSI_asset_decNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSI_asset_decNull()
            Me(Me.tableSELDALIX_MstClient2.SI_asset_decColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only the OP_ip column of this table, reached through the cached
        ''' SELDALIX_MstClient2 table reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.OP_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            ' Clears OP_ip in SELDALIX_MstClient2 only. The OP_ip of a foreign bank row for the
            ' same client is a different cell.
            Me(Me.tableSELDALIX_MstClient2.OP_ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SELDALIX_MstClntFBankRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, set once in the constructor; every accessor in the
        ''' class reaches its column objects through it, so nothing may run before it is assigned.
        ''' </summary>
        Private tableSELDALIX_MstClntFBank As SELDALIX_MstClntFBankDataTable
        
        ''' <summary>
        ''' Friend, so code outside this assembly cannot create rows directly; rows come from the
        ''' owning table, which supplies the DataRowBuilder when it builds a new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it ties the row to its table; Me.Table
            ' is only valid after it, and the cast below depends on that order.
            MyBase.New(rb)
            ' The table is cast once and kept, so every accessor below can reach its column
            ' objects without a cast. The cast succeeds only when the builder came from an
            ' SELDALIX_MstClntFBankDataTable.
            Me.tableSELDALIX_MstClntFBank = CType(Me.Table,SELDALIX_MstClntFBankDataTable)
        End Sub
        
        ''' <summary>
        ''' Each getter in this class follows the same path: read the cell through the cached
        ''' column, convert it with CType to String, and rewrap a failed conversion. For example, a
        ''' row loaded with client_code "C001" returns "C001", while a row whose client_code cell is
        ''' DBNull throws a StrongTypingException instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    ' CType from DBNull to String raises InvalidCastException, which is the only
                    ' exception the Catch below handles; every other exception from the indexer
                    ' passes through unchanged.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The new exception names the column and the table, and it keeps the original
                    ' InvalidCastException as its InnerException for debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes through the DataRow indexer, so column events fire and column
                ' rules such as MaxLength or ReadOnly are enforced here. To clear the cell, use
                ' Setclient_codeNull instead of writing an empty string.
                Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    ' An empty string stored here comes back unchanged; only a DBNull cell makes
                    ' the conversion fail.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read, convert and rewrap pattern as client_code; the currency text is returned
        ''' exactly as stored, with no trimming, case change or validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.currencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.currencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' bank_code and bank_subcode are separate cells; neither getter combines or checks the
        ''' other, so a caller needing both must read and null-check each one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Can be DBNull while bank_code holds a value, or the other way round; Isbank_subcodeNull
        ''' is the only safe test before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_subcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_subcode' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads bank_name from this foreign bank row only; it is not looked up from bank_code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the account text exactly as stored in the cell; this class applies no formatting
        ''' or checks to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_acc' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr1' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second address line; it is read and written on its own, and nothing shifts the lines up
        ''' when an earlier one is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr2' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr3' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fourth address line; same DBNull handling as the other lines, checked with
        ''' Isbank_addr4Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr4' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last address line; the class stops at five, so any further address text has no column in
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bank_addr5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr5' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The int_bank_ columns form a second set of bank code, name and account beside the bank_
        ''' columns; each property touches only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property int_bank_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'int_bank_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads only int_bank_name; it is not kept in step with int_bank_code when either one
        ''' changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property int_bank_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'int_bank_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell here makes the getter throw even when int_bank_code and int_bank_name hold
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property int_bank_acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'int_bank_acc' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other string columns, using the OP_ip column object of this row's
        ''' own table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_ip() As String
            Get
                Try 
                    ' This OP_ip column belongs to SELDALIX_MstClntFBank and is separate from OP_ip
                    ' in SELDALIX_MstClient2. Clearing or setting one leaves the other unchanged.
                    Return CType(Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every Is...Null function here passes the cached column object to DataRow.IsNull; this
        ''' tests the cell without converting it, so it never throws StrongTypingException. For
        ''' example, with client_code DBNull it returns True, and the client_code getter would
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.client_codeColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull here is what the client_code getter then reports as a
        ''' StrongTypingException; writing Nothing through the setter is not the documented way to
        ''' clear the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.client_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_nameNull()
            Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' False for an empty string, so an empty currency code still reads back without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.currencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears currency; the change is a proposed value until AcceptChanges or RejectChanges
        ''' runs, like any other indexer write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcurrencyNull()
            Me(Me.tableSELDALIX_MstClntFBank.currencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests bank_code alone; it says nothing about bank_subcode or int_bank_code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_codeNull()
            Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_subcodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_subcodeNull()
            Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_nameNull()
            Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading bank_acc; a True result means the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_accNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_accColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_accNull()
            Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr1Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr1Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr2Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr2Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr3Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr3Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr4Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr4Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isbank_addr5Null() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setbank_addr5Null()
            Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests int_bank_code alone; the bank_ columns are checked by their own functions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isint_bank_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setint_bank_codeNull()
            Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isint_bank_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears only int_bank_name; the code and account of the same set keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setint_bank_nameNull()
            Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isint_bank_accNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setint_bank_accNull()
            Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests OP_ip of this foreign bank row through this table's own column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.OP_ipColumn)
        End Function
        
        ''' <summary>
        ''' Last null helper of the class; it writes DBNull to OP_ip in this foreign bank row only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_TrnTrustRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed trust table, assigned once in the constructor and read by both properties
        ''' of this row.
        ''' </summary>
        Private tableSELDALIX_TrnTrust As SELDALIX_TrnTrustDataTable
        
        ''' <summary>
        ''' Friend constructor; rows of the trust table are built by that table, which supplies the
        ''' DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Runs before the cast below, because Me.Table is only valid after the base
            ' constructor has tied the row to its table.
            MyBase.New(rb)
            ' Same single cast as in the foreign bank row. It succeeds only when the row was built
            ' by an SELDALIX_TrnTrustDataTable, and trust_no and client_code below rely on the
            ' cached reference.
            Me.tableSELDALIX_TrnTrust = CType(Me.Table,SELDALIX_TrnTrustDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns trust_no as stored; a DBNull cell throws StrongTypingException, with the failed
        ''' cast kept as its InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property trust_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.trust_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trust_no' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the indexer, so the trust table's column rules and change events
                ' apply to the new value.
                Me(Me.tableSELDALIX_TrnTrust.trust_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same getter and setter pattern as trust_no, working on this table's client_code column
        ''' object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.client_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This client_code belongs to SELDALIX_TrnTrust and is checked apart from
                    ' client_code in SELDALIX_MstClntFBank. A value in one table says nothing about
                    ' the other.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes only the trust table's cell, raising that table's change events; rows in
                ' other tables are not updated.
                Me(Me.tableSELDALIX_TrnTrust.client_codeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
