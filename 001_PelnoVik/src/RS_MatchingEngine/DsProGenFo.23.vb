' Gives two DataSet row classes typed access to their cells: one for the SELDALIX_TrnTrust table
' and one for SELDALIX_MstClient. Each property getter gets its DataColumn from the row's cached
' typed-table field, indexes the row with it, and casts the stored Object to the property's type.
' A DBNull cell fails that cast, and most getters rethrow the failure as StrongTypingException
' naming the column and table. The paired Is...Null functions and Set...Null subs test for DBNull
' and store it directly, so callers should test a nullable column before reading it.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_TrnTrustRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the branch cell of this trust row. The DebuggerNonUserCode attribute
        ''' makes the debugger step over this accessor and every other one here, so stepping moves
        ''' straight from the caller into the DataRow machinery.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                ' The Try covers only the cast. The row indexer returns DBNull for an empty cell
                ' without failing, so the InvalidCastException comes from CType turning DBNull
                ' into String. If the row has been deleted, the indexer itself throws before the
                ' cast, and that exception is not caught here.
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewrapping means a caller reading any typed column can catch one exception
                    ' type, StrongTypingException, rather than a bare cast failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets the DataColumn convert and check the value, and
                ' it raises the table's ColumnChanging and ColumnChanged events. On an attached,
                ' unchanged row it also moves RowState to Modified, so a later adapter update
                ' picks the row up.
                Me(Me.tableSELDALIX_TrnTrust.branchColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as branch, applied to the BFECode cell. An empty BFECode
        ''' cell must be detected with IsBFECodeNull, because reading this property on DBNull
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BFESubCode is a separate column from BFECode with its own null state. Setting one leaves
        ''' the other untouched, and each needs its own null test before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFESubCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFESubCode' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' gross_amount is exposed as Integer, a value type, so the getter can never return Nothing
        ''' for a missing amount. DBNull can only be detected through Isgross_amountNull, and a
        ''' stored zero is a real value, distinct from an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gross_amount() As Integer
            Get
                Try 
                    ' CType from Object to Integer unboxes or converts the stored value. A cell
                    ' holding 250 returns 250, while a DBNull cell throws InvalidCastException,
                    ' which the Catch below turns into StrongTypingException.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer passed in is always a concrete number, so this setter can never
                ' store DBNull. Clearing the amount needs Setgross_amountNull instead.
                Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with the same null rules as gross_amount. The two columns are read and
        ''' written independently, and nothing in this row keeps their values related to each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property os_gross_amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'os_gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' nett_amount is Decimal while gross_amount is Integer, so a caller comparing or combining
        ''' them must convert one side. Decimal holds fractional values exactly in base ten: a
        ''' stored 99.95 reads back as 99.95.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nett_amount() As Decimal
            Get
                Try 
                    ' A DBNull cell makes the Decimal cast throw InvalidCastException. A cell
                    ' holding a number returns it unchanged.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.nett_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column handled the same way as nett_amount. It has its own Isos_nett_amountNull
        ''' test, and that test is the only way to tell an empty cell from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property os_nett_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'os_nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column distinct from gross_amount. Writing gross_amount does not change it, and
        ''' its emptiness is tracked separately through Ism_gross_amountNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_gross_amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer read and write pattern, for m_os_gross_amount. A DBNull cell throws
        ''' StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_os_gross_amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_os_gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column following the nett_amount pattern. Reading it on an empty cell throws
        ''' rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_nett_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Clear it with Setm_os_nett_amountNull, since assigning a Decimal always
        ''' stores a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_os_nett_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_os_nett_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other columns in this row, currency is read without a Try. An empty currency
        ''' cell therefore does not produce StrongTypingException: the InvalidCastException from
        ''' converting DBNull to String reaches the caller as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_TrnTrust.currencyColumn),String)
            End Get
            Set
                ' Same indexer write as the other setters, so it raises column-change events and
                ' may mark the row Modified.
                Me(Me.tableSELDALIX_TrnTrust.currencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read with the usual wrap of cast failures. Test Iscreated_byNull before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.created_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_by' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.created_byColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' created_at is exposed as Date, a value type, so an unset timestamp shows only through
        ''' Iscreated_atNull. This getter never returns Nothing or a placeholder date for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Try 
                    ' A DBNull cell makes CType to Date throw InvalidCastException. The Catch
                    ' rewraps it with the column and table names.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.created_atColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.created_atColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with its own null state, independent of created_by and created_at. Setting
        ''' one of these does not fill in the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.created_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_ip' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.created_ipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and write follow the created_by pattern. Reading an empty cell throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_by' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.updated_byColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column like created_at. Check Isupdated_atNull first, because the getter cannot
        ''' represent an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.updated_atColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_at' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.updated_atColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. Reading it on DBNull throws StrongTypingException naming updated_ip.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_ip' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reports whether trust_no currently holds DBNull. DataRow.IsNull looks at the row's
        ''' current value, so after Settrust_noNull this returns True even before any AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istrust_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.trust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settrust_noNull()
            ' Convert.DBNull is DBNull.Value, and storing it marks the cell empty. If the column
            ' disallows nulls, the DataColumn rejects the assignment with NoNullAllowedException.
            Me(Me.tableSELDALIX_TrnTrust.trust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            ' True when client_code holds DBNull. Callers use it to avoid the exception a typed
            ' read of that empty cell would raise.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.client_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            ' Clears client_code by storing DBNull through the same indexer used by ordinary
            ' setters, so the same events and row-state change apply.
            Me(Me.tableSELDALIX_TrnTrust.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the branch property. Calling IsbranchNull first avoids the
        ''' StrongTypingException that the getter throws on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            ' After this call IsbranchNull returns True, and reading branch throws until a new
            ' value is assigned.
            Me(Me.tableSELDALIX_TrnTrust.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            ' Null test for BFECode. It only reports DBNull; an empty string stored in the cell
            ' gives False.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFECodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            ' Stores DBNull in BFECode, which makes the BFECode getter throw until the cell is set
            ' again.
            Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFESubCodeNull() As Boolean
            ' Null test for BFESubCode, independent of IsBFECodeNull.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFESubCodeNull()
            Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to tell an empty gross_amount from zero. A cell set to 0 gives False here;
        ''' a cleared cell gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgross_amountNull()
            ' Clearing stores DBNull, not 0. The Integer getter then throws instead of returning
            ' 0.
            Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isos_gross_amountNull() As Boolean
            ' Null test for os_gross_amount, separate from the gross_amount test.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setos_gross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnett_amountNull() As Boolean
            ' Null test for nett_amount. Check it before reading the Decimal property.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnett_amountNull()
            ' Stores DBNull in nett_amount. A stored amount of 0 is a different state and would
            ' make Isnett_amountNull return False.
            Me(Me.tableSELDALIX_TrnTrust.nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isos_nett_amountNull() As Boolean
            ' Null test for os_nett_amount.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setos_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_gross_amountNull() As Boolean
            ' Null test for m_gross_amount. It is independent of gross_amount's null state.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_gross_amountNull()
            ' Clears m_gross_amount only. gross_amount and the other amount columns keep their
            ' values.
            Me(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_os_gross_amountNull() As Boolean
            ' Null test for m_os_gross_amount.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_os_gross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_nett_amountNull() As Boolean
            ' Null test for m_nett_amount, read as Decimal elsewhere in this row.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_os_nett_amountNull() As Boolean
            ' Null test for m_os_nett_amount.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_os_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_byNull() As Boolean
            ' Null test for created_by.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_byNull()
            Me(Me.tableSELDALIX_TrnTrust.created_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_atNull() As Boolean
            ' Check this before reading created_at, since a Date cannot carry the empty state
            ' itself.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_atNull()
            ' Stores DBNull in created_at. The Date getter then throws StrongTypingException until
            ' a date is assigned.
            Me(Me.tableSELDALIX_TrnTrust.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            ' Null test for created_ip.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_ipNull()
            Me(Me.tableSELDALIX_TrnTrust.created_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_byNull() As Boolean
            ' Null test for updated_by.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_byNull()
            Me(Me.tableSELDALIX_TrnTrust.updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_atNull() As Boolean
            ' Null test for updated_at. Like created_at, the Date getter cannot express emptiness.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_atNull()
            ' Clears updated_at without touching created_at.
            Me(Me.tableSELDALIX_TrnTrust.updated_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_ipNull() As Boolean
            ' Null test for updated_ip.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_ipNull()
            ' Like every Set...Null in this row, this writes through the indexer. It raises the
            ' same column-change events and row-state change as an ordinary assignment.
            Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClientRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are built through the table's DataRowBuilder, which is why this constructor is
        ''' Friend. The base call attaches the row to the builder's table before Me.Table is read on
        ''' the next step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the builder belongs to a table that is not an SELDALIX_MstClientDataTable, this
            ' cast throws InvalidCastException and the row is never created.
            Me.tableSELDALIX_MstClient = CType(Me.Table,SELDALIX_MstClientDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the client's code cell through the client table's column object, not
        ''' the trust table's. Reading an empty code cell throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the SELDALIX_MstClient table so the failure can be told
                    ' apart from the trust table's columns. The caught exception is kept as the
                    ' inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing code goes through the row indexer, so the client table's column-change
                ' events fire, and an attached unchanged row becomes Modified.
                Me(Me.tableSELDALIX_MstClient.codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column of the client row, read with the same cast and rewrap as code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property salutation() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.salutationColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The rewrapped exception names salutation and the client table, so it can be
                    ' told apart from a failure on code.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salutation' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Same indexer write as code. A value the column cannot convert is rejected by the
                ' DataColumn, not by this setter.
                Me(Me.tableSELDALIX_MstClient.salutationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
