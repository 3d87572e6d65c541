' Supplies strongly typed cell access for two tables of the DsProGenFo DataSet: a trust
' transaction row with amounts, currency and audit columns, and a client master row. Each typed
' property reads or writes one cell through the DataRow indexer, keyed by a DataColumn object held
' on the row's owning typed table, and converts the Object cell value to the property's type with
' CType. Reading a DBNull cell through a property throws instead of returning a default. Callers
' therefore test the matching Is...Null function before reading, and clear a cell with the
' matching Set...Null method. The client row's constructor binds the row to its typed table, and
' its accessors depend on that field.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_TrnTrustRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the branch cell through the typed table's branchColumn, so the
            ''' lookup is by DataColumn object rather than by name or ordinal. The getter returns
            ''' the stored String. A DBNull cell cannot be cast and is reported as
            ''' StrongTypingException, so call IsbranchNull first when the cell may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        ' With Option Strict Off, CType on the Object cell goes through the Visual
                        ' Basic runtime conversion, which rejects DBNull with
                        ' InvalidCastException. That is the only exception type this Try
                        ' intercepts; anything else the indexer throws passes straight through to
                        ' the caller.
                        Return CType(Me(Me.tableSELDALIX_TrnTrust.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The InvalidCastException is passed as the inner exception, so the
                        ' underlying conversion message stays available when this exception is
                        ' logged or inspected.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing goes through the DataRow indexer, which checks the value against the
                    ' column's DataType and raises the table's column-changing and column-changed
                    ' events before the cell takes the new value. Inside a BeginEdit block the
                    ' change stays a proposed value until EndEdit or CancelEdit.
                    Me(Me.tableSELDALIX_TrnTrust.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Works like branch for the BFECode cell. The property never returns Nothing for a
            ''' null cell; it throws. Nullable handling must therefore go through IsBFECodeNull and
            ''' SetBFECodeNull further down.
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
            ''' Same read, write and null rules as BFECode, applied to the BFESubCode cell. The two
            ''' codes are stored and cleared independently, so either one can be DBNull while the
            ''' other holds a value.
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
            ''' Typed as Integer, so this cell carries whole numbers only. For a cell holding 1500
            ''' the getter returns 1500. For a DBNull cell the cast fails and the caller sees
            ''' StrongTypingException rather than 0, so a missing amount is never silently read as
            ''' zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property gross_amount() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'gross_amount' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter boxes an Integer into the cell. When the calling file has Option
                    ' Strict Off, a wider argument is narrowed at the call site before this setter
                    ' runs. A Decimal 2.5 arrives as 2 under Visual Basic's round-half-to-even
                    ' rule, and a Long above Integer.MaxValue throws OverflowException there.
                    Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property os_gross_amount() As Integer
                Get
                    Try 
                        ' Same Integer conversion as gross_amount, on a separate cell. Reading one
                        ' gross figure says nothing about whether the other is null, so each needs
                        ' its own Is...Null check.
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
            ''' Unlike the gross figures, the nett figures are Decimal, so fractional values are
            ''' kept exactly. A cell holding 1234.50 comes back as 1234.50D. Subtracting it from a
            ''' gross of 1500 gives 265.50 once the Integer is widened to Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nett_amount() As Decimal
                Get
                    Try 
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
            ''' Decimal like nett_amount, with the same DBNull-to-StrongTypingException rule, on its
            ''' own independently nullable cell.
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
            ''' The m_ prefixed amounts use the same types as the four unprefixed ones: Integer for
            ''' the two gross cells and Decimal for the two nett cells. Converting between the sets
            ''' has the same rounding and overflow rules as the setters above.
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
            ''' Integer getter and setter for the m_os_gross_amount cell. A DBNull value surfaces as
            ''' StrongTypingException naming this column, and Ism_os_gross_amountNull is the
            ''' non-throwing test.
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
            ''' Decimal accessor for m_nett_amount. Values such as 10.25 are stored and read back
            ''' without loss, unlike the Integer gross cells beside it.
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
            ''' Decimal accessor for m_os_nett_amount, following the same Try/Catch conversion
            ''' pattern as the other amount properties.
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
            ''' Unlike the other properties here, the getter has no Try block, and there is no
            ''' Is/Set null pair for this column among these methods. A DBNull currency cell
            ''' therefore surfaces as a plain InvalidCastException. Code that catches only
            ''' StrongTypingException around row reads will not catch it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_TrnTrust.currencyColumn),String)
                End Get
                Set
                    ' The setter is the same indexer write as the other columns, so type checking
                    ' and change events apply in the same way.
                    Me(Me.tableSELDALIX_TrnTrust.currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for created_by. An empty string is a real value and reads back as
            ''' empty; only DBNull makes the getter throw.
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
            ''' created_at is read as Date. CType on a boxed DateTime only unboxes it, so the value
            ''' comes back with the same Kind it was stored with, and no time-zone conversion
            ''' happens here. A DBNull cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property created_at() As Date
                Get
                    Try 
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
            ''' String accessor for created_ip with the usual DBNull rule. The getter does not check
            ''' or reformat the text; whatever string was stored is returned.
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
            ''' updated_by mirrors created_by on a separate cell. Setting one of the pair does not
            ''' touch the other.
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
            ''' Date accessor for updated_at, with the same unboxing behaviour as created_at.
            ''' Comparing the two values only makes sense after Isupdated_atNull and
            ''' Iscreated_atNull have both returned False.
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
            ''' String accessor for updated_ip. This is the last typed property of this row, and it
            ''' follows the same Try/Catch conversion as the audit columns before it.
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
            ''' DataRow.IsNull is True only when the cell holds DBNull. An empty string or a zero is
            ''' not null, so this test and a value check answer different questions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Istrust_noNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.trust_noColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Settrust_noNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it marks the cell
                ' null, after which Istrust_noNull returns True until a real value is assigned.
                Me(Me.tableSELDALIX_TrnTrust.trust_noColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isclient_codeNull() As Boolean
                ' Non-throwing null test for client_code. It reads the cell through the same
                ' column object the typed accessors use, so it stays in step with them.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.client_codeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setclient_codeNull()
                ' Clears client_code by storing DBNull through the indexer, so the usual
                ' column-change events fire just as for an ordinary value write.
                Me(Me.tableSELDALIX_TrnTrust.client_codeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Call this before reading the branch property. When it returns True, the property
                ' getter would throw StrongTypingException.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.branchColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                ' After this runs, IsbranchNull returns True and reading branch throws, until a
                ' new String is assigned through the property.
                Me(Me.tableSELDALIX_TrnTrust.branchColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFECodeNull() As Boolean
                ' Null test for BFECode, used to guard the throwing getter.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFECodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFECodeNull()
                ' Stores DBNull in the BFECode cell. This is the only way shown here to empty that
                ' cell.
                Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFESubCodeNull() As Boolean
                ' Null test for BFESubCode, independent of the BFECode test.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFESubCodeNull()
                Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isgross_amountNull() As Boolean
                ' Guard for gross_amount. Example: if this returns False and the cell holds 1500,
                ' the getter yields 1500; if it returns True, the caller must pick its own
                ' fallback, since the property cannot report a missing value.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.gross_amountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setgross_amountNull()
                ' Writing DBNull differs from assigning 0. After this call Isgross_amountNull
                ' returns True, whereas after gross_amount = 0 it returns False and the getter
                ' returns 0.
                Me(Me.tableSELDALIX_TrnTrust.gross_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isos_gross_amountNull() As Boolean
                ' Null test for os_gross_amount, checked independently of gross_amount.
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
                ' Guard for the Decimal nett_amount getter. Reading without this check throws on a
                ' DBNull cell rather than returning 0D.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.nett_amountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setnett_amountNull()
                ' Clears nett_amount to DBNull. Assigning 0D instead would leave a real zero that
                ' reads back without error.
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
                ' Null tests for the m_ amounts follow the same pattern. Each cell is tested on
                ' its own, so a row can hold any mix of null and non-null m_ amounts.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_gross_amountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_gross_amountNull()
                ' Stores DBNull in m_gross_amount, leaving the other three m_ cells unchanged.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_nett_amountNull() As Boolean
                ' Guard for the Decimal m_nett_amount getter.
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
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_os_nett_amountNull()
                ' Clears m_os_nett_amount, the last of the eight amount cells that have a null
                ' test and clear pair here.
                Me(Me.tableSELDALIX_TrnTrust.m_os_nett_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Iscreated_byNull() As Boolean
                ' Null test for created_by. An empty string still returns False here.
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
                ' Use before reading created_at, whose Date getter cannot represent a missing
                ' value and throws instead.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.created_atColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setcreated_atNull()
                ' Clears created_at. This is not the same as storing Date.MinValue, which would
                ' read back as a real date.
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
                ' Null test for updated_by, separate from the created_by test.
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
                ' Guard for the updated_at getter. A row can have created_at set while updated_at
                ' is still DBNull, so both tests are needed before comparing the two dates.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_atColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setupdated_atNull()
                ' Stores DBNull in updated_at through the indexer.
                Me(Me.tableSELDALIX_TrnTrust.updated_atColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isupdated_ipNull() As Boolean
                ' Null test for updated_ip, the last column of this row with a null test and clear
                ' pair.
                Return Me.IsNull(Me.tableSELDALIX_TrnTrust.updated_ipColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setupdated_ipNull()
                ' Clears updated_ip. Like every Set...Null method here, it writes Convert.DBNull
                ' directly, so type conversion does not apply.
                Me(Me.tableSELDALIX_TrnTrust.updated_ipColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_MstClientRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend keeps construction inside this assembly. The DataRowBuilder comes from the
            ''' DataTable's row-creation machinery, which callers reach through NewRow. MyBase.New
            ''' must run first because Me.Table is only available once the base constructor has
            ''' attached the builder's table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast only succeeds when the builder belongs to an
                ' SELDALIX_MstClientDataTable. Any other table would throw InvalidCastException
                ' here, before the row can be used.
                Me.tableSELDALIX_MstClient = CType(Me.Table,SELDALIX_MstClientDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads and writes the client code cell through the typed client table's codeColumn.
            ''' This depends on the constructor having set tableSELDALIX_MstClient. A DBNull code
            ''' surfaces as StrongTypingException naming table 'SELDALIX_MstClient'.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient.codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'SELDALIX_MstClient' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient.codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for salutation with the same conversion rule. A stored empty string
            ''' reads back as empty, and only DBNull makes the getter throw.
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
            
        End Class
        
    End Class
    
End Namespace
