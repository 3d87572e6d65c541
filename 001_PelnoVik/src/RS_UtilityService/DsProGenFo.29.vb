' Typed row classes for the SELDALIX_TrnTrust and SELDALIX_MstClient tables expose each column as
' a property that reads and writes the row's cell through the column object held by the row's
' typed table. Getters cast the stored object to the declared .NET type. When a cell holds DBNull,
' that cast fails, and most getters rethrow the failure as a StrongTypingException that names the
' column and table, with the cast error kept as the inner exception. Callers should therefore
' check the matching Is...Null function before reading a nullable column, and use Set...Null to
' clear a cell, because the Integer, Decimal and Date setters cannot carry DBNull. The MstClient
' row's constructor caches its typed table, and the accessors then rely on that reference.
Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_TrnTrustRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Exposes the gross_amount cell as an Integer. For example, a stored 1500 reads back as
        ''' 1500, and a DBNull cell makes the getter throw instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gross_amount() As Integer
            Get
                Try 
                    ' The indexer returns Object. CType unboxes it to Integer, and DBNull.Value
                    ' cannot convert, so it raises the InvalidCastException handled below.
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows with the column and table named so the caller sees which cell was
                    ' empty. The original cast exception stays as the inner exception for
                    ' diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's column-change events. If
                ' the row belongs to a table, the row's state also changes, so a later adapter
                ' update will include this cell.
                Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as gross_amount, applied to the os_gross_amount column and also typed
        ''' Integer. Check Isos_gross_amountNull first when the cell may be empty.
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
        ''' Unlike the gross amounts, this amount is typed Decimal, so fractional values survive.
        ''' For example, 1234.50 stored reads back as 1234.50.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nett_amount() As Decimal
            Get
                Try 
                    ' The unbox to Decimal fails on DBNull exactly as the Integer getters do,
                    ' which leads to the catch below.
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
        ''' Decimal counterpart for the os_nett_amount column. Read it only after
        ''' Isos_nett_amountNull returns False, or be ready for a StrongTypingException.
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
        ''' The m_ gross column is typed Integer like gross_amount, so any fractional part cannot be
        ''' represented in the property's type.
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
        ''' Integer accessor for m_os_gross_amount. It follows the same
        ''' DBNull-to-StrongTypingException rule as the other amount getters.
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
        ''' Decimal accessor for m_nett_amount, which keeps fractional digits unlike the Integer m_
        ''' gross properties above.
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
        ''' Decimal accessor for m_os_nett_amount. Setting it assigns the boxed Decimal directly to
        ''' the cell.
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
        ''' The currency getter has no Try/Catch, so a DBNull cell surfaces as a raw
        ''' InvalidCastException rather than a StrongTypingException. Code that catches
        ''' StrongTypingException around row reads will not catch this case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                ' CType from DBNull.Value to String throws, so an empty currency cell is not
                ' returned as Nothing or as an empty string.
                Return CType(Me(Me.tableSELDALIX_TrnTrust.currencyColumn),String)
            End Get
            Set
                ' The value is stored as given. Any length or format rule for currency is left to
                ' the table's column definition.
                Me(Me.tableSELDALIX_TrnTrust.currencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for created_by. A DBNull cell raises a StrongTypingException rather than
        ''' yielding Nothing, so test Iscreated_byNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Try 
                    ' String conversion fails on DBNull, which leads to the catch below.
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
        ''' Exposes created_at as a Date. Because Date is a value type, the setter can never clear
        ''' the cell, and Setcreated_atNull is the only way shown to store DBNull here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Try 
                    ' Unboxing to Date succeeds only when the cell holds a date value. DBNull
                    ' fails and is rethrown below.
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
        ''' String accessor for created_ip. The value is stored as given, with no format check in
        ''' this property.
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
        ''' String accessor for updated_by. It follows the same read-then-cast pattern as
        ''' created_by, with a StrongTypingException on DBNull.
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
        ''' Date accessor for updated_at. As with created_at, clearing the cell requires
        ''' Setupdated_atNull rather than the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As Date
            Get
                Try 
                    ' A DBNull updated_at cell makes this cast throw. That happens, for example,
                    ' on a row that was never updated if the column is left empty.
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
        ''' String accessor for updated_ip. It is the last typed property on this row class, and
        ''' reads fail with a StrongTypingException when the cell is DBNull.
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
        ''' Returns True when the trust_no cell holds DBNull. This lets callers branch before
        ''' touching a typed getter that would throw on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istrust_noNull() As Boolean
            ' DataRow.IsNull tests the row's value for the given column object, so the answer
            ' reflects any pending, unaccepted edit.
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.trust_noColumn)
        End Function
        
        ''' <summary>
        ''' Clears trust_no by storing DBNull.Value, the only representation of an empty cell that
        ''' DataRow.IsNull recognises.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settrust_noNull()
            ' Assigning Convert.DBNull goes through the same indexer as the typed setters. It
            ' therefore fires the same column-change events, and the column must allow DBNull or
            ' the assignment is rejected.
            Me(Me.tableSELDALIX_TrnTrust.trust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for client_code. It returns True only for DBNull, so an empty string stored in
        ''' the cell reports False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.client_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            ' Stores DBNull in client_code. Afterwards Isclient_codeNull returns True until a
            ' value is written again.
            Me(Me.tableSELDALIX_TrnTrust.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the branch column, used the same way as the other Is...Null functions to
        ''' guard reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            ' Empties the branch cell with DBNull. This differs from writing an empty string,
            ' which IsbranchNull would report as not null.
            Me(Me.tableSELDALIX_TrnTrust.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BFECode. It is paired with SetBFECodeNull below for clearing the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFECodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BFESubCode. It checks the cell independently of BFECode, so either one can
        ''' be empty without the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFESubCodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFESubCodeNull()
            Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the gross_amount getter. If this returns True, reading gross_amount throws a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgross_amountNull()
            ' After this runs, Isgross_amountNull returns True and the gross_amount getter throws.
            ' For example, clearing a cell that held 1500 turns the next read into an exception
            ' rather than 0.
            Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for os_gross_amount. Call it before the Integer getter whenever the cell may be
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isos_gross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setos_gross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.os_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Decimal nett_amount getter. True means the cell holds DBNull rather than
        ''' 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnett_amountNull()
            ' Clearing nett_amount stores DBNull, which is distinct from assigning 0D through the
            ' property. The first reports null and the second does not.
            Me(Me.tableSELDALIX_TrnTrust.nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isos_nett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setos_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.os_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for m_gross_amount. It tests this column only and says nothing about gross_amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_gross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_gross_amountNull()
            ' Stores DBNull in m_gross_amount. The Integer setter cannot express this, since its
            ' value is always a number.
            Me(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_os_gross_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_os_gross_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_os_gross_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for m_nett_amount before the Decimal getter is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_nett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for m_os_nett_amount. It is the last of the amount-column null tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_os_nett_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_os_nett_amountNull()
            Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for created_by. It lets callers show a placeholder instead of catching the
        ''' getter's StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_byNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_byNull()
            Me(Me.tableSELDALIX_TrnTrust.created_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for created_at. Checking here first avoids the exception the Date getter
        ''' raises on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_atNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_atNull()
            ' The only way shown to empty created_at, because the Date setter always supplies a
            ' concrete date.
            Me(Me.tableSELDALIX_TrnTrust.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_ipNull()
            Me(Me.tableSELDALIX_TrnTrust.created_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for updated_by. It is paired with Setupdated_byNull for clearing the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_byNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_byNull()
            Me(Me.tableSELDALIX_TrnTrust.updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for updated_at. It returns True for a row whose update timestamp cell holds
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_atNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_atNull()
            Me(Me.tableSELDALIX_TrnTrust.updated_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for updated_ip. It is the last guard on this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_ipNull()
            ' Writes DBNull to updated_ip. Like the other Set...Null methods, this change is
            ' recorded on the row and fires the column-change events.
            Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClientRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend visibility means only code in this assembly, normally the table's row-creation
        ''' path, can build rows. The DataRowBuilder ties the new row to its owning table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it attaches the row to its table.
            ' Without it, Me.Table would not yet be available for the cast below.
            MyBase.New(rb)
            ' Caches the owning table as its typed SELDALIX_MstClientDataTable so each property
            ' can reach its column objects without casting. The cast throws if the row was built
            ' by a table of another type.
            Me.tableSELDALIX_MstClient = CType(Me.Table,SELDALIX_MstClientDataTable)
        End Sub
        
        ''' <summary>
        ''' String accessor for the client code. A DBNull cell raises a StrongTypingException rather
        ''' than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Names the column and table in the message and keeps the cast failure as the
                    ' inner exception, matching the other getters.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns through the indexer, so the cached table's column definition decides
                ' whether the value is accepted.
                Me(Me.tableSELDALIX_MstClient.codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for salutation. It uses the same try-cast-rethrow pattern as code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property salutation() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.salutationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salutation' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.salutationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for client_name. Reading a DBNull cell throws, so callers needing an
        ''' optional name must test the cell first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.client_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.client_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for new_ic. It is stored and returned exactly as given, with no trimming
        ''' or format check here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property new_ic() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.new_icColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'new_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient.new_icColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for old_ic. It is handled independently of new_ic, so either cell can be
        ''' DBNull while the other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property old_ic() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient.old_icColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'old_ic' in table 'SELDALIX_MstClient' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes old_ic into the row through the cached typed table's column. That column
                ' object must belong to this row's own table for the indexer to accept it.
                Me(Me.tableSELDALIX_MstClient.old_icColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
