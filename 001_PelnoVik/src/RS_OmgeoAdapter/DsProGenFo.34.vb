Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class TmpFENNODEX_AIMS_TradeImportRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' This stores DBNull, not Nothing or an empty string, so the matching null test
            ''' reports the market as absent. On an attached, unchanged row, this write moves
            ''' RowState to Modified like any other value change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMktNull()
                ' Assigning through the row indexer runs the column's own checks, so if this
                ' column does not allow nulls the assignment throws NoNullAllowedException and
                ' stores nothing.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.MktColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before converting the exchange rate to a number. A cast of DBNull to a
            ''' numeric type fails rather than yielding zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchangeRateNull() As Boolean
                ' IsNull returns True only for a DBNull cell. Any stored value, including zero or
                ' an empty string, returns False, so this cannot tell a real zero rate from a
                ' blank one.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ExchangeRateColumn)
            End Function
            
            ''' <summary>
            ''' After this runs, IsExchangeRateNull returns True until some non-null value is
            ''' assigned to the same column again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchangeRateNull()
                ' Indexing by the DataColumn object skips a lookup by name. The column has to
                ' belong to this row's table, or the indexer throws ArgumentException.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ExchangeRateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A stored False or empty value still reads as not null here. That lets callers tell a
            ''' cross-trade value that was explicitly set from one never supplied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCrossTradeNull() As Boolean
                ' This reads the row's default version, so on a row that has been deleted it
                ' throws DeletedRowInaccessibleException instead of returning a Boolean.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.CrossTradeColumn)
            End Function
            
            ''' <summary>
            ''' This is the counterpart of IsCrossTradeNull. The cell becomes DBNull, and
            ''' IsCrossTradeNull then returns True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCrossTradeNull()
                ' On a row inside BeginEdit, this write stays in the proposed version until
                ' EndEdit. A CancelEdit in between restores the earlier cross-trade value.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CrossTradeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before using the file name as text. A DBNull cell is an object, not a
            ''' String, and cannot be passed where text is expected without a cast that fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFileNameNull() As Boolean
                ' An empty file name is a stored value and returns False here. Only DBNull returns
                ' True.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.FileNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears the file name to DBNull so that IsFileNameNull reports it as absent
            ''' afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFileNameNull()
                ' Like every write through the indexer, this raises the table's ColumnChanging and
                ' ColumnChanged events, so handlers attached there see the change to DBNull.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True means the file type cell holds DBNull. Any stored value, even an empty one,
            ''' returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFileTypeNull() As Boolean
                ' This works on the current values only. A null that is pending in an open edit is
                ' visible here only through the default version IsNull uses.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.FileTypeColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsFileTypeNull returns True until a value is written to the column
            ''' again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFileTypeNull()
                ' If the file type column disallows nulls, this throws NoNullAllowedException and
                ' leaves the earlier value in place.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileTypeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull in the process flag is distinct from every flag value. Code that branches on
            ''' the flag should check this before reading it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProcessFlagNull() As Boolean
                ' The result comes only from IsNull on the flag column, so it stays valid however
                ' the flag's value type is defined.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn)
            End Function
            
            ''' <summary>
            ''' This resets the process flag to DBNull. Branches that compare the flag to set values
            ''' must first handle the True result from IsProcessFlagNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProcessFlagNull()
                ' On an attached row this moves RowState to Modified, so a later update pass
                ' through an adapter treats the row as changed even if only the flag was cleared.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A DBNull import date is not DateTime.MinValue. Any date comparison on the stored
            ''' value has to test this first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsImportDateNull() As Boolean
                ' On a deleted row this throws DeletedRowInaccessibleException, because there is
                ' no current version of the import date to test.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the import date to DBNull rather than writing a sentinel date keeps
            ''' IsImportDateNull the single test for "no date".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetImportDateNull()
                ' The write goes through the column's conversion and null checks, so a column that
                ' disallows nulls rejects it with NoNullAllowedException.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An empty error message returns False here. Only DBNull counts as no message.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrorMsgNull() As Boolean
                ' This is the check that pairs with SetErrorMsgNull. Its result changes only when
                ' this column's cell changes between DBNull and a value.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsErrorMsgNull returns True. Assigning an empty string instead
            ''' would leave it False, so the two ways of clearing the message are not equivalent for
            ''' callers that test it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrorMsgNull()
                ' If the row is inside BeginEdit, this clear stays in the proposed version until
                ' EndEdit. CancelEdit brings back the earlier message.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class SELDALIX_MstClient_GetSIRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Row holding a client's Principal and SIFlag. Both getters throw
            ''' StrongTypingException on DBNull, so the matching Is*Null functions are the only
            ''' non-throwing way to test them.
            ''' </summary>
            Private tableSELDALIX_MstClient_GetSI As SELDALIX_MstClient_GetSIDataTable
            
            ''' <summary>
            ''' Rows of this type are created only through a DataRowBuilder handed out by the owning
            ''' table, since the constructor is Friend. The cast below depends on that table being
            ''' SELDALIX_MstClient_GetSIDataTable. A builder from any other table type would make it
            ''' throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor binds the row to the builder's table and record. Only after
                ' it returns does Me.Table refer to that table, which the next line depends on.
                MyBase.New(rb)
                ' The typed table is cached once here, so each accessor reaches columns such as
                ' PrincipalColumn through this field and does not recast Me.Table on every call.
                Me.tableSELDALIX_MstClient_GetSI = CType(Me.Table,SELDALIX_MstClient_GetSIDataTable)
            End Sub
            
            ''' <summary>
            ''' The setter passes the string straight to the row without trimming or length checks.
            ''' Any such limit comes from the column definition, such as MaxLength, which throws
            ''' ArgumentException when exceeded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Principal() As String
                Get
                    ' The Try covers only the cast. A DBNull cell raises InvalidCastException,
                    ' which is rethrown as StrongTypingException with the original kept as the
                    ' inner exception. Code that catches InvalidCastException around this getter
                    ' will not see it.
                    Try 
                        ' A non-null cell comes back as stored. An empty string is a real value
                        ' here and does not reach the Catch.
                        Return CType(Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn),String)
                    Catch e As System.InvalidCastException
                        ' The message literal is split mid-word across a line continuation, but
                        ' joined it reads "is DBNull." Searching the source for the whole sentence
                        ' will not find it, so search for a fragment instead.
                        Throw New System.Data.StrongTypingException("The value for column 'Principal' in table 'SELDALIX_MstClient_GetSI' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' This write raises ColumnChanging and ColumnChanged on the table, so handlers
                    ' there can inspect or reject the new Principal before and after it is stored.
                    Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SIFlag is Byte, so only 0 to 255 can be assigned. If the stored value is of a wider
            ''' type and outside that range, CType raises OverflowException. The catch below does
            ''' not handle that, so it reaches the caller unwrapped.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SIFlag() As Byte
                Get
                    Try 
                        ' For a cell that already holds a Byte, CType simply unboxes it. Only a
                        ' DBNull cell, or another type that cannot convert, reaches the Catch.
                        Return CType(Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn),Byte)
                    Catch e As System.InvalidCastException
                        ' Only InvalidCastException is translated. The message names both column
                        ' and table, so a logged failure shows exactly which cell was null.
                        Throw New System.Data.StrongTypingException("The value for column 'SIFlag' in table 'SELDALIX_MstClient_GetSI' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Once a Byte has been stored, IsSIFlagNull returns False until SetSIFlagNull
                    ' runs. A stored 0 is therefore a real flag value, not an absent one.
                    Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is the only way to test Principal without risking StrongTypingException from
            ''' its getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalNull() As Boolean
                ' IsNull uses the row's default version, so on a deleted row it throws
                ' DeletedRowInaccessibleException rather than returning True or False.
                Return Me.IsNull(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn)
            End Function
            
            ''' <summary>
            ''' After this call, the Principal getter throws StrongTypingException until a new
            ''' string is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalNull()
                ' This goes through the same indexer as the Principal setter, so it fires the same
                ' column events and is subject to the same null constraint on the column.
                Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True here means the SIFlag getter would throw. False means a Byte from 0 to 255 is
            ''' stored and can be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSIFlagNull() As Boolean
                ' This check never casts the cell, which is why it does not throw for DBNull when
                ' the getter would.
                Return Me.IsNull(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn)
            End Function
            
            ''' <summary>
            ''' Once this runs, reading SIFlag throws until a new Byte is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSIFlagNull()
                ' On an attached, unchanged row, this write moves RowState to Modified just as
                ' assigning a new Byte would.
                Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GetForceSellTransactionRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' This works the same way as the constructor above. The cached table reference must be
            ''' set before any accessor runs, because every property and null check dereferences it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor must run first, so that Me.Table is set before the cast
                ' below reads it.
                MyBase.New(rb)
                ' Every accessor in this class reaches its column through this cached table. If
                ' the builder's table is of another type, the cast throws InvalidCastException
                ' when the row is created.
                Me.tableSELDALIX_GetForceSellTransaction = CType(Me.Table,SELDALIX_GetForceSellTransactionDataTable)
            End Sub
            
            ''' <summary>
            ''' There is no Try here. If the cell holds DBNull, the cast throws InvalidCastException
            ''' directly instead of StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    ' A non-null value is returned as stored, with no trimming or case change.
                    ' Code that compares it must match the stored form exactly.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.OP_PK_IDColumn),String)
                End Get
                Set
                    ' The setter stores the value unchanged. Any uniqueness or not-null rule on
                    ' this column comes from the table's constraints and column settings, not from
                    ' this code.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.OP_PK_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    Try 
                        ' Read IsUW_order_noNull first when the order number may be absent.
                        ' Otherwise a DBNull cell turns into the StrongTypingException below.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn),String)
                    Catch e As System.InvalidCastException
                        ' The original cast failure is kept as InnerException, so a handler can
                        ' still reach it through the StrongTypingException.
                        Throw New System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetForceSellTransaction'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The new order number is written through the indexer, and the table's column
                    ' change events fire as with any other write.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    ' With no Try around the cast, a DBNull cell here raises a bare
                    ' InvalidCastException. A handler that only catches StrongTypingException will
                    ' not intercept it.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.client_codeColumn),String)
                End Get
                Set
                    ' The string is stored as given. Whether an empty client code is accepted
                    ' depends only on the column, not on this setter.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' unit is Decimal and throws StrongTypingException on DBNull. It never reads back as 0
            ''' in that case. Use IsunitNull to tell a missing unit count from a count of zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property unit() As Decimal
                Get
                    Try 
                        ' For a cell that already holds a Decimal, the cast unboxes it without
                        ' rounding. Only DBNull or an incompatible stored type goes to the Catch.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' The Decimal getter never substitutes 0. Callers that want 0 for a
                        ' missing unit count must test IsunitNull and supply it themselves.
                        Throw New System.Data.StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetForceSellTransaction' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' A Decimal such as 12.5000 is stored with its scale. Reading it back gives
                    ' 12.5000, which compares equal to 12.5 even though its string form differs.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' nav is Double while the amount columns are Decimal. Under Option Strict, mixing them
            ''' needs an explicit conversion. Double also carries binary rounding: 0.1 + 0.2 gives
            ''' 0.30000000000000004 as Double but 0.3 as Decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nav() As Double
                Get
                    ' There is no Try here. A DBNull nav cell throws InvalidCastException
                    ' directly, not StrongTypingException.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.navColumn),Double)
                End Get
                Set
                    ' The Double is stored as given. A value such as 0.1 cannot be held exactly in
                    ' binary, so converting it later with CDec gives the rounded Decimal nearest
                    ' to the stored Double.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.navColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        ' Check IsbranchNull first when branch may be missing, because DBNull here
                        ' becomes a StrongTypingException.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetForceSellTransaction' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' The branch string is stored unchanged. No trimming or case change takes
                    ' place here.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' net_amount, gross_amount, m_net_amount and m_gross_amount are four independent
            ''' columns. Assigning one never updates another, so any totals that must agree have to
            ''' be set together by the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_amount() As Decimal
                Get
                    Try 
                        ' A Decimal net amount comes back exactly as stored. DBNull throws below
                        ' rather than reading as 0, so sums over many rows need Isnet_amountNull
                        ' checks.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetForceSellTransaction' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This updates net_amount alone. gross_amount and the m_ columns keep their
                    ' values until each is assigned separately.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property gross_amount() As Decimal
                Get
                    Try 
                        ' Test Isgross_amountNull before reading when the gross amount may be
                        ' absent. Gross and net are separate cells, and either can be DBNull while
                        ' the other holds a value.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'gross_amount' in table 'SELDALIX_GetForceSellTransaction"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing gross_amount leaves net_amount and sale_charge_amount unchanged. Any
                    ' relation between them has to be kept by the caller.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_amount() As Decimal
                Get
                    Try 
                        ' m_net_amount is read from its own column, and nothing here ties it to
                        ' net_amount. The two can hold different values or different null states.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetForceSellTransaction'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_gross_amount() As Decimal
                Get
                    Try 
                        ' Like the other amount getters, this turns a DBNull cell into
                        ' StrongTypingException. Ism_gross_amountNull is the way to test it
                        ' without throwing.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'm_gross_amount' in table 'SELDALIX_GetForceSellTransactio"& _ 
                                "n' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sale_charge_amount() As Decimal
                Get
                    Try 
                        ' A missing sale charge throws here instead of reading as 0. Code that
                        ' treats a missing charge as none must test Issale_charge_amountNull
                        ' first.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'sale_charge_amount' in table 'SELDALIX_GetForceSellTransa"& _ 
                                "ction' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The amount is stored as given. Nothing in this row checks it against
                    ' sale_charge_rate.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' sale_charge_rate is Double and sale_charge_amount is Decimal. The row stores both as
            ''' given and computes neither from the other. Arithmetic mixing them must convert the
            ''' rate first, for example with CDec.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sale_charge_rate() As Double
                Get
                    Try 
                        ' The rate is read as a Double. For Decimal arithmetic with an amount, for
                        ' example CDec(rate) * 100D, a rate of 0.05 gives 5.00, computed after the
                        ' Double-to-Decimal conversion.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'sale_charge_rate' in table 'SELDALIX_GetForceSellTransact"& _ 
                                "ion' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This stores only the rate, and sale_charge_amount keeps its old value.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Try 
                        ' IscurrencyNull is the way to test this cell without triggering the
                        ' StrongTypingException below.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_GetForceSellTransaction' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency_rate() As Double
                Get
                    Try 
                        ' currency_rate is Double, and the amounts are Decimal. As a worked case,
                        ' CDec(currency_rate) * net_amount with 4.2 and 100.50 yields 422.100,
                        ' because the Decimal scales add up to three places.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetForceSellTransaction"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Only the rate cell changes. The amount columns are not recalculated when the
                    ' rate is assigned.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    ' There is no Try here. DBNull in fund_id surfaces as a plain
                    ' InvalidCastException, like the other unguarded getters in this class.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.fund_idColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.fund_idColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property type() As String
                Get
                    Try 
                        ' type is an ordinary property name here and only reads the type column. A
                        ' DBNull cell becomes StrongTypingException below.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.typeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'type' in table 'SELDALIX_GetForceSellTransaction' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.typeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' status is Integer, and a DBNull here throws on read instead of mapping to 0. Zero
            ''' and null therefore remain distinct states.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property status() As Integer
                Get
                    Try 
                        ' CType unboxes a stored Integer directly. Only DBNull, or a stored value
                        ' that cannot convert to Integer, goes to the Catch below.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.statusColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'status' in table 'SELDALIX_GetForceSellTransaction' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' The Integer is stored as given. Whether a value is an allowed status is not
                    ' checked by the row.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.statusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter stores whatever string it receives, and no address format is checked in
            ''' this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ip_address() As String
                Get
                    Try 
                        ' A DBNull address throws StrongTypingException here, so callers that log
                        ' the address should branch on IsNull for this column first.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.ip_addressColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetForceSellTransaction' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.ip_addressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Call this before reading UW_order_no, whose getter throws StrongTypingException when
            ''' the cell is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUW_order_noNull() As Boolean
                ' This reads the cell without casting, so on a non-deleted row it answers without
                ' throwing. On a deleted row it throws DeletedRowInaccessibleException.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn)
            End Function
            
            ''' <summary>
            ''' After this call, reading UW_order_no throws until a value is assigned again. The
            ''' same holds for every Set*Null below and its matching getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUW_order_noNull()
                ' On an attached, unchanged row, clearing the order number moves RowState to
                ' Modified.
                Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsunitNull() As Boolean
                ' True means unit holds DBNull. A stored unit of 0 returns False, so zero and
                ' missing remain distinct.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.unitColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetunitNull()
                ' After this call, reading unit throws StrongTypingException until a Decimal is
                ' assigned again.
                Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Use this before the branch getter, which otherwise throws on DBNull.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.branchColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                ' The write fires the table's column change events, so handlers see branch become
                ' DBNull.
                Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isnet_amountNull() As Boolean
                ' A stored net amount of 0 returns False. Only DBNull returns True.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setnet_amountNull()
                ' Clears net_amount only. The gross and m_ amount cells keep their values and null
                ' states.
                Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isgross_amountNull() As Boolean
                ' Check this before reading gross_amount, whose getter throws on DBNull.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setgross_amountNull()
                ' If the column disallows nulls, this throws NoNullAllowedException and the stored
                ' amount remains unchanged.
                Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_net_amountNull() As Boolean
                ' This tests m_net_amount's own cell, independent of Isnet_amountNull.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_net_amountNull()
                ' After this, reading m_net_amount throws until a Decimal is written again.
                Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_gross_amountNull() As Boolean
                ' A True result means the m_gross_amount getter would throw StrongTypingException.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_gross_amountNull()
                ' Clears only m_gross_amount. gross_amount is a separate cell and is left as it
                ' is.
                Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issale_charge_amountNull() As Boolean
                ' A sale charge of 0 is a stored value and returns False. Only DBNull returns
                ' True.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsale_charge_amountNull()
                ' After this runs, the sale charge amount reads as absent through
                ' Issale_charge_amountNull, and its getter throws.
                Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issale_charge_rateNull() As Boolean
                ' Test this before reading sale_charge_rate as a Double, because the getter throws
                ' on DBNull rather than returning 0.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsale_charge_rateNull()
                ' Clearing the rate leaves sale_charge_amount as it was, since the row links
                ' neither value to the other.
                Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Call this before reading currency, whose getter throws StrongTypingException when
            ''' the cell is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IscurrencyNull() As Boolean
                ' On a deleted row this throws DeletedRowInaccessibleException, like the other
                ' null checks, because no current version exists to test.
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
