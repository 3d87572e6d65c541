' Typed row classes for tables of the DsProGenFo DataSet, each inheriting DataRow and reaching its
' cells through typed DataColumn objects held by its owning typed table. The row constructors
' shown call the base DataRow constructor and then cache that table from Me.Table, and every
' accessor depends on that reference. Typed properties convert the boxed cell value on read and
' write through the DataRow indexer. IsXxxNull tests a cell for DBNull and SetXxxNull stores
' DBNull in it. Where a getter wraps its cast in Try, a DBNull read becomes a
' StrongTypingException, so callers test IsXxxNull first and use SetXxxNull to clear a cell.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class TmpFENNODEX_AIMS_TradeImportRow
            Inherits DataRow
            
            ''' <summary>
            ''' Writes DBNull.Value, which Convert.DBNull refers to, into the FileType cell through
            ''' the DataRow indexer. If the column has AllowDBNull set to False, this raises
            ''' NoNullAllowedException. Outside BeginEdit, an Unchanged row becomes Modified and an
            ''' Added row stays Added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFileTypeNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileTypeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DataRow.IsNull returns True only for DBNull. An empty string or a zero flag counts
            ''' as not null, so this test separates a value that was never set from a blank one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProcessFlagNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clears ProcessFlag by storing DBNull. Afterwards IsProcessFlagNull returns True
            ''' until a real value is assigned again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProcessFlagNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks the ImportDate cell for DBNull. This check is the safe way to find an absent
            ''' date, because a typed read of a null cell fails with an exception rather than
            ''' returning a default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsImportDateNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ImportDate. Because this goes through the indexer, ColumnChanging
            ''' and ColumnChanged events fire for the column, as they do for an ordinary assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetImportDateNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when no error text is stored for the row. A stored empty string returns False,
            ''' so callers that treat blank text as no error must check for both cases.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrorMsgNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn)
            End Function
            
            ''' <summary>
            ''' Resets ErrorMsg to DBNull. This is the only member shown here that removes the
            ''' message without writing a substitute value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrorMsgNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Row type for the SELDALIX_MstClient_GetSI table, carrying a Principal string and an
        ''' SIFlag byte. Each column has a typed property plus an IsXxxNull and SetXxxNull pair.
        ''' </summary>
        Public Class SELDALIX_MstClient_GetSIRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the typed owner table, cached once in the constructor. Every property and null
            ''' helper in this class reads its DataColumn through this field.
            ''' </summary>
            Private tableSELDALIX_MstClient_GetSI As SELDALIX_MstClient_GetSIDataTable
            
            ''' <summary>
            ''' Friend, and it takes a DataRowBuilder, which only DataTable supplies while it
            ''' creates rows, for example through NewRow. Callers therefore get instances from the
            ''' table rather than constructing them directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Must run before the cast below, because the base constructor binds the row to
                ' its table. Only after that does Me.Table return the object the cast needs.
                MyBase.New(rb)
                ' Raises InvalidCastException if the builder belongs to a table of any other type.
                ' This row class therefore can only exist inside a
                ' SELDALIX_MstClient_GetSIDataTable.
                Me.tableSELDALIX_MstClient_GetSI = CType(Me.Table,SELDALIX_MstClient_GetSIDataTable)
            End Sub
            
            ''' <summary>
            ''' Typed access to the Principal cell. Reading a null cell throws, so call
            ''' IsPrincipalNull first when the value may be absent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Principal() As String
                Get
                    ' With Option Strict Off, CType converts the boxed cell at run time. A DBNull
                    ' cell cannot become a String and raises InvalidCastException, which the Catch
                    ' handles.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Any InvalidCastException caught here is rethrown as a
                        ' StrongTypingException naming the column and table. The message always
                        ' says DBNull, and the original exception is kept as InnerException for
                        ' diagnosis.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Principal' in table 'SELDALIX_MstClient_GetSI' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignment through the indexer checks the value against the column's
                    ' DataType and constraints. A value the column cannot store raises an
                    ' exception, and a successful write fires the column change events.
                    Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exposes the SIFlag cell as a Byte. Reads and writes are therefore limited to whole
            ''' numbers from 0 to 255.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SIFlag() As Byte
                Get
                    Try 
                        ' Only InvalidCastException is caught. If the cell held a wider number
                        ' such as 300, the Byte conversion would raise OverflowException, which
                        ' passes to the caller unwrapped instead of as StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn),Byte)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SIFlag' in table 'SELDALIX_MstClient_GetSI' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value parameter is already a Byte. A caller passing an Integer such as
                    ' 300 fails in its own narrowing conversion, with OverflowException or a
                    ' compile error, before this setter runs.
                    Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when Principal holds DBNull. Callers use this as the guard before
            ''' reading Principal, whose getter throws StrongTypingException for that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn)
            End Function
            
            ''' <summary>
            ''' Marks Principal as absent. If the column disallows nulls, this raises
            ''' NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalNull()
                Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for SIFlag reads. A stored 0 is a real value and returns False here, so zero
            ''' and null stay distinct.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSIFlagNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn)
            End Function
            
            ''' <summary>
            ''' Sets SIFlag to DBNull so that IsSIFlagNull reports True. This is how a flag is
            ''' cleared without picking a byte value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSIFlagNull()
                Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        Partial Public Class SELDALIX_GetForceSellTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor for rows of the SELDALIX_GetForceSellTransaction table, called
            ''' with a DataRowBuilder that DataTable provides during row creation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Runs first so that Me.Table is bound before the typed table is cached on the
                ' next line.
                MyBase.New(rb)
                ' Caches the owning table for every accessor in this class. The cast fails with
                ' InvalidCastException if the row was built for a different table type.
                Me.tableSELDALIX_GetForceSellTransaction = CType(Me.Table,SELDALIX_GetForceSellTransactionDataTable)
            End Sub
            
            ''' <summary>
            ''' Typed access to OP_PK_ID as a String. The same value written here can be read back
            ''' unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    ' No Try wraps this read. A DBNull cell therefore surfaces as a plain
                    ' InvalidCastException rather than StrongTypingException, and handlers written
                    ' for the other columns will not catch it.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.OP_PK_IDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.OP_PK_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column that may be null. Test with IsUW_order_noNull before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    Try 
                        ' Runtime conversion of the boxed cell. DBNull raises
                        ' InvalidCastException, which becomes StrongTypingException in the Catch
                        ' below.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Message text is split with a line continuation. The rethrown exception
                        ' keeps the caught cast error as InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetForceSellTransaction' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to the client_code cell as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    ' Read without a Try. A DBNull here escapes as InvalidCastException with no
                    ' column name in its message.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.client_codeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exposes unit as a Decimal. Decimal keeps exact base-10 fractions, so a stored 0.1
            ''' reads back as exactly 0.1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property unit() As Decimal
                Get
                    Try 
                        ' CType to Decimal under Option Strict Off converts other numeric cell
                        ' types at run time. DBNull fails and is rethrown below as
                        ' StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetForceSellTransaction' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exposes nav as a Double, unlike the Decimal amount columns of this row. A value such
            ''' as 0.1 therefore carries binary rounding when combined with those Decimal amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nav() As Double
                Get
                    ' No Try here either. A DBNull nav raises InvalidCastException directly from
                    ' this line.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.navColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.navColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable branch text. Check IsbranchNull first when it may be absent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        ' A DBNull branch cell fails this conversion and is reported as
                        ' StrongTypingException by the Catch.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetForceSellTransaction' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal net_amount with its own null helpers. Reading a null cell throws rather than
            ''' returning zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_amount() As Decimal
                Get
                    Try 
                        ' Converts the boxed cell to Decimal. Only an InvalidCastException, such
                        ' as the one DBNull causes, is wrapped as StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetForceSellTransaction' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal gross_amount. It is kept independently of net_amount, and this class
            ''' computes neither from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property gross_amount() As Decimal
                Get
                    Try 
                        ' Same conversion and DBNull handling as net_amount, applied to the
                        ' gross_amount column.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'gross_amount' in table 'SELDALIX_GetForceSellTransaction' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal m_net_amount, a separate column from net_amount with its own IsNull and
            ''' SetNull pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_amount() As Decimal
                Get
                    Try 
                        ' A DBNull cell raises InvalidCastException here, which the Catch turns
                        ' into StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetForceSellTransaction' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal m_gross_amount, stored and read independently of the other amount columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_gross_amount() As Decimal
                Get
                    Try 
                        ' Runtime Decimal conversion. A failure from DBNull is rethrown with the
                        ' column and table named.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'm_gross_amount' in table 'SELDALIX_GetForceSellTransaction' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal sale_charge_amount, which may be null. Guard the read with
            ''' Issale_charge_amountNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sale_charge_amount() As Decimal
                Get
                    Try 
                        ' Converts the cell to Decimal. If the cell held a Double such as 12.5,
                        ' CType would return 12.5D.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'sale_charge_amount' in table 'SELDALIX_GetForceSellTransact"& _ 
                                "ion' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' sale_charge_rate is a Double, whereas the charge amount is Decimal. Mixing them in
            ''' arithmetic needs an explicit conversion under Option Strict On callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sale_charge_rate() As Double
                Get
                    Try 
                        ' Double conversion of the cell. DBNull raises InvalidCastException, which
                        ' the Catch below wraps.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'sale_charge_rate' in table 'SELDALIX_GetForceSellTransactio"& _ 
                                "n' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable currency text. Reading a null value throws, so check IscurrencyNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Try 
                        ' String conversion of the boxed cell. A DBNull value lands in the Catch.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_GetForceSellTransaction' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' currency_rate is a Double that may be null. It is read and written independently of
            ''' the currency text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency_rate() As Double
                Get
                    Try 
                        ' With Option Strict Off, a boxed Decimal such as 4.25 would widen to the
                        ' Double 4.25 here. DBNull still fails and is wrapped below.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetForceSellTransaction' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed access to fund_id as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    ' Read without a Try, so a DBNull fund_id raises InvalidCastException straight
                    ' from this line.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.fund_idColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.fund_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable type text for the row. The property name matches the column name exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property type() As String
                Get
                    Try 
                        ' DBNull in the type cell raises InvalidCastException, which is rethrown
                        ' as StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.typeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'SELDALIX_GetForceSellTransaction' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.typeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' status is an Integer column that may be null. Test IsstatusNull before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property status() As Integer
                Get
                    Try 
                        ' Should the cell hold a non-integer such as 2.5, CType to Integer rounds
                        ' half to even and returns 2. DBNull raises InvalidCastException instead.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.statusColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'SELDALIX_GetForceSellTransaction' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.statusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable ip_address text, stored and returned unchanged as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ip_address() As String
                Get
                    Try 
                        ' String conversion of the cell. The Catch below reports a DBNull read as
                        ' StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.ip_addressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetForceSellTransaction' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.ip_addressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard for UW_order_no. Returns True only when the cell holds DBNull, and an empty
            ''' string returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUW_order_noNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn)
            End Function
            
            ''' <summary>
            ''' Clears UW_order_no to DBNull. NoNullAllowedException results if the column forbids
            ''' nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUW_order_noNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tells callers whether unit can be read safely. A stored 0 counts as present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsunitNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.unitColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in unit. Afterwards the unit getter throws until a new Decimal is
            ''' written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetunitNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when branch holds DBNull. Use it before reading branch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.branchColumn)
            End Function
            
            ''' <summary>
            ''' Sets branch to DBNull through the indexer, so column change events fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for net_amount. Distinguishes an absent amount from a recorded zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isnet_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn)
            End Function
            
            ''' <summary>
            ''' Marks net_amount as absent rather than writing 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setnet_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for gross_amount, used to guard the throwing getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isgross_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn)
            End Function
            
            ''' <summary>
            ''' Clears gross_amount to DBNull. An Unchanged row becomes Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setgross_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for m_net_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_net_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in m_net_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_net_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for m_gross_amount. A stored zero returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_gross_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn)
            End Function
            
            ''' <summary>
            ''' Clears m_gross_amount. Its getter then throws StrongTypingException until the cell
            ''' is set again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_gross_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for sale_charge_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issale_charge_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in sale_charge_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsale_charge_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for sale_charge_rate. A rate of 0.0 counts as present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issale_charge_rateNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn)
            End Function
            
            ''' <summary>
            ''' Clears sale_charge_rate to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsale_charge_rateNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the currency text. An empty string returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IscurrencyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in currency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetcurrencyNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for currency_rate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Iscurrency_rateNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn)
            End Function
            
            ''' <summary>
            ''' Clears currency_rate. The rate getter then throws until a Double is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setcurrency_rateNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IstypeNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.typeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SettypeNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.typeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for status. A stored 0 returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsstatusNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.statusColumn)
            End Function
            
            ''' <summary>
            ''' Clears status to DBNull. NoNullAllowedException results if the column disallows
            ''' nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetstatusNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.statusColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for ip_address. Guard the ip_address getter with it, since that getter
            ''' throws StrongTypingException on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isip_addressNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.ip_addressColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
