' Typed DataSet row classes that turn the columns of three tables into typed properties, null
' checks and null setters. Each accessor reads or writes through the typed table held by the row,
' and that table supplies the DataColumn used as the indexer key, so a row must be built by its
' own table's row builder before any member is used. Getters convert the boxed column value with
' CType, which under Option Strict Off calls the Visual Basic runtime conversions. Most getters
' turn an InvalidCastException into a StrongTypingException, so callers should test the matching
' Is...Null function before a typed read. Set...Null stores DBNull.Value, and the paired Is...Null
' then reports True until a real value is written back.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpFENNODEX_AIMS_TradeImportRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Clears the Mkt field of a trade import row by storing DBNull. The
            ''' DebuggerNonUserCode attribute on this and on every method and property below makes
            ''' the debugger step over them by default, so breakpoints belong in the calling code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMktNull()
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged attached row to Modified. If the
                ' column disallows DBNull, the table throws NoNullAllowedException instead.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.MktColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True after SetExchangeRateNull, or whenever the stored value is
            ''' DBNull.Value, for example a field loaded as SQL NULL.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchangeRateNull() As Boolean
                ' DataRow.IsNull reads the default row version. On a row inside BeginEdit it
                ' therefore sees the proposed value, not the committed one.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ExchangeRateColumn)
            End Function
            
            ''' <summary>
            ''' Marks the exchange rate as absent. After this call, a typed read of that column
            ''' would fail rather than return a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchangeRateNull()
                ' DBNull.Value is stored rather than zero, so a rate of 0 and a missing rate stay
                ' distinguishable through IsExchangeRateNull.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ExchangeRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests whether the CrossTrade field holds DBNull. This check is the guard callers
            ''' need before converting the value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCrossTradeNull() As Boolean
                ' The same column object from the typed table is used here and in
                ' SetCrossTradeNull, so both always refer to one field.
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.CrossTradeColumn)
            End Function
            
            ''' <summary>
            ''' Clears the CrossTrade field. On a Deleted row, this indexer write throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCrossTradeNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.CrossTradeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether the import row's FileName is DBNull. An empty string is a stored
            ''' value, so it reports False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFileNameNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.FileNameColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in FileName. IsFileNameNull returns True afterwards until a string is
            ''' assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFileNameNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when FileType holds DBNull. Any stored value, including an empty string,
            ''' gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFileTypeNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.FileTypeColumn)
            End Function
            
            ''' <summary>
            ''' Clears FileType. The change stays pending in the row until AcceptChanges or
            ''' RejectChanges is called on it or its table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFileTypeNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FileTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks ProcessFlag for DBNull. A caller can use this to tell an unset flag from a
            ''' flag holding a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProcessFlagNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn)
            End Function
            
            ''' <summary>
            ''' Resets ProcessFlag to DBNull. Code that reads the flag as a number must test
            ''' IsProcessFlagNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProcessFlagNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ProcessFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when ImportDate holds DBNull. No date value, not even DateTime.MinValue, counts
            ''' as null here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsImportDateNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ImportDate instead of a placeholder date, so the field reads as
            ''' missing rather than as an early date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetImportDateNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ImportDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether ErrorMsg is DBNull. This lets a caller separate rows with no message
            ''' from rows with an empty message.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrorMsgNull() As Boolean
                Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn)
            End Function
            
            ''' <summary>
            ''' Clears ErrorMsg. This is the last of the import row's null setters and uses the same
            ''' indexer path as the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrorMsgNull()
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.ErrorMsgColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class SELDALIX_MstClient_GetSIRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' One row of SELDALIX_MstClient_GetSI, holding a Principal and its SIFlag. Both columns
            ''' can be DBNull, so check them with the Is...Null functions before typed reads.
            ''' </summary>
            Private tableSELDALIX_MstClient_GetSI As SELDALIX_MstClient_GetSIDataTable
            
            ''' <summary>
            ''' Only code in this assembly can call this constructor, normally through the table's
            ''' row builder. The cast assumes the row belongs to an
            ''' SELDALIX_MstClient_GetSIDataTable; any other table type throws InvalidCastException
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' DataRow's constructor binds the row to the builder's table. Me.Table is only
                ' available after this call, and the next line depends on it.
                MyBase.New(rb)
                ' Every accessor in this row uses this field to find its columns, so it is
                ' assigned once here before any property can be read.
                Me.tableSELDALIX_MstClient_GetSI = CType(Me.Table,SELDALIX_MstClient_GetSIDataTable)
            End Sub
            
            ''' <summary>
            ''' Principal as a String. The getter fails when the field is DBNull, so callers should
            ''' test IsPrincipalNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Principal() As String
                Get
                    ' The Try covers only the conversion. A failure anywhere else, such as reading
                    ' a Deleted row, passes out unwrapped.
                    Try 
                        ' CType on an Object calls Conversions.ToString. A stored "ABC" returns
                        ' "ABC", while DBNull.Value raises InvalidCastException.
                        Return CType(Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The two literals joined with & _ form one message ending "is DBNull.".
                        ' The caught InvalidCastException is kept as the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Principal' in table 'SELDALIX_MstClient_GetSI' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' The table converts the assigned value to the column's DataType and checks
                    ' its configured constraints, throwing if either fails.
                    Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SIFlag as a Byte read from the row. A DBNull flag cannot be represented as a Byte,
            ''' so the getter throws in that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SIFlag() As Byte
                Get
                    Try 
                        ' Conversions.ToByte does the conversion. A stored Byte 7 comes back as 7,
                        ' while DBNull.Value raises the InvalidCastException caught below.
                        Return CType(Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn),Byte)
                    Catch e As Global.System.InvalidCastException
                        ' This wraps any InvalidCastException from the conversion. The message
                        ' names DBNull because that is the case the row's null functions describe.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SIFlag' in table 'SELDALIX_MstClient_GetSI' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' The Byte parameter limits callers to 0 through 255. Use SetSIFlagNull to
                    ' record that no flag exists instead of choosing a number.
                    Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when Principal holds DBNull. Checking this before reading Principal avoids the
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPrincipalNull() As Boolean
                ' Goes through the same PrincipalColumn as the property, so the check and the read
                ' always look at one field.
                Return Me.IsNull(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Principal. Reading Principal after this call throws until a new
            ''' string is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPrincipalNull()
                Me(Me.tableSELDALIX_MstClient_GetSI.PrincipalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when SIFlag holds DBNull. This is the safe test before reading the Byte
            ''' property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSIFlagNull() As Boolean
                ' IsNull compares the stored object with DBNull. A stored 0 is a real value and
                ' returns False.
                Return Me.IsNull(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn)
            End Function
            
            ''' <summary>
            ''' Clears SIFlag to DBNull. This is the only member shown that marks the flag as
            ''' absent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSIFlagNull()
                Me(Me.tableSELDALIX_MstClient_GetSI.SIFlagColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GetForceSellTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The cast expects the row builder to come from an
            ''' SELDALIX_GetForceSellTransactionDataTable. The typed table is stored once so later
            ''' accessors avoid the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor runs first so that Me.Table is set when the cast on the
                ' next line reads it.
                MyBase.New(rb)
                ' Every property and null function below indexes with a column from this table, so
                ' the row cannot be read until this line has run.
                Me.tableSELDALIX_GetForceSellTransaction = CType(Me.Table,SELDALIX_GetForceSellTransactionDataTable)
            End Sub
            
            ''' <summary>
            ''' OP_PK_ID as a String. This row has no null test for it, so callers read it directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_PK_ID() As String
                Get
                    ' This getter has no Try block. A DBNull value therefore raises the
                    ' InvalidCastException from Conversions.ToString itself, not a
                    ' StrongTypingException, and handlers catching only the latter will not see
                    ' it.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.OP_PK_IDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.OP_PK_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UW_order_no as a String. IsUW_order_noNull guards this read, and SetUW_order_noNull
            ''' clears the field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UW_order_no() As String
                Get
                    ' Only the conversion sits inside the Try. The indexer lookup before it can
                    ' still throw exceptions of its own.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' A DBNull order number turns into StrongTypingException here, with the
                        ' conversion error kept as the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetForceSellTransacti"& _ 
                                "on' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a string replaces any DBNull set earlier by SetUW_order_noNull,
                    ' and IsUW_order_noNull then returns False.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_code as a String. It is read without a Try, like OP_PK_ID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    ' A DBNull value here raises InvalidCastException directly, because no
                    ' StrongTypingException wrapper applies.
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.client_codeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' unit as a Decimal. Use IsunitNull before reading, because DBNull cannot become a
            ''' Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property unit() As Decimal
                Get
                    Try 
                        ' Conversions.ToDecimal turns a stored Decimal 12.5 into 12.5 unchanged.
                        ' DBNull.Value raises the InvalidCastException caught below.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetForceSellTransaction' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' The table converts the Decimal to the column's DataType and stores it,
                    ' replacing any DBNull written by SetunitNull.
                    Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' nav as a Double. Like client_code, it has no null test and no Try.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nav() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.navColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.navColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' branch as a String. IsbranchNull and SetbranchNull manage its DBNull state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetForceSellTransaction' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' net_amount as a Decimal. Isnet_amountNull is the guard to call before this read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property net_amount() As Decimal
                Get
                    ' A DBNull net amount becomes StrongTypingException. Callers cannot get a
                    ' default such as zero from this property.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetForceSellTransaction'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' gross_amount as a Decimal. It follows the same read rules as net_amount but has its
            ''' own column and null functions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property gross_amount() As Decimal
                Get
                    Try 
                        ' Conversions.ToDecimal is applied to the boxed value, so a stored Decimal
                        ' passes through unchanged.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'gross_amount' in table 'SELDALIX_GetForceSellTransactio"& _ 
                                "n' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_net_amount as a Decimal. Ism_net_amountNull and Setm_net_amountNull manage its
            ''' nulls, separately from net_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_net_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetForceSellTransactio"& _ 
                                "n' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' m_gross_amount as a Decimal. It reads and writes its own column, independent of
            ''' gross_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_gross_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'm_gross_amount' in table 'SELDALIX_GetForceSellTransacti"& _ 
                                "on' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' sale_charge_amount as a Decimal. It is guarded by Issale_charge_amountNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sale_charge_amount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'sale_charge_amount' in table 'SELDALIX_GetForceSellTran"& _ 
                                "saction' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sale_charge_rate() As Double
                Get
                    Try 
                        ' A stored rate such as 0.015 comes back as the Double 0.015. Only a
                        ' failed conversion reaches the Catch.
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'sale_charge_rate' in table 'SELDALIX_GetForceSellTransa"& _ 
                                "ction' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' currency as a String. IscurrencyNull tests it for DBNull before a read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_GetForceSellTransaction' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' currency_rate as a Double. It is wrapped in a Try like sale_charge_rate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency_rate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetForceSellTransactio"& _ 
                                "n' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.currency_rateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_id as a String, read without a Try. A DBNull value gives a bare
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.fund_idColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.fund_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' type as a String, exposed under the name the row uses for it. A DBNull value throws
            ''' a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property type() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.typeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'SELDALIX_GetForceSellTransaction' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.typeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' status as an Integer. Conversions.ToInteger turns a stored 3 into 3, while DBNull is
            ''' wrapped as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property status() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.statusColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'SELDALIX_GetForceSellTransaction' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.statusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ip_address as a String. A DBNull value is reported through StrongTypingException
            ''' like the other wrapped getters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ip_address() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GetForceSellTransaction.ip_addressColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetForceSellTransaction' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_GetForceSellTransaction.ip_addressColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when UW_order_no is DBNull. Test this before reading the UW_order_no property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUW_order_noNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in UW_order_no. The property getter throws afterwards until a value is
            ''' assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUW_order_noNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.UW_order_noColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when unit is DBNull. A stored 0 is a real quantity and returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsunitNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.unitColumn)
            End Function
            
            ''' <summary>
            ''' Clears unit to DBNull rather than zero, keeping "no units" separate from "zero
            ''' units".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetunitNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.unitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks branch for DBNull before a caller reads the branch string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.branchColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in branch. Like every setter here, this fires the table's column
            ''' change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.branchColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when net_amount is DBNull. This is the guard for the Decimal read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isnet_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn)
            End Function
            
            ''' <summary>
            ''' Clears net_amount. gross_amount and the m_ amounts are left untouched by this call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setnet_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.net_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when gross_amount holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isgross_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in gross_amount only. Its matching m_gross_amount keeps whatever value
            ''' it held.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setgross_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.gross_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when m_net_amount is DBNull. It is checked independently of net_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_net_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn)
            End Function
            
            ''' <summary>
            ''' Clears m_net_amount to DBNull. Reading the property afterwards throws a
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_net_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.m_net_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when m_gross_amount holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ism_gross_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in m_gross_amount without changing gross_amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setm_gross_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.m_gross_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when sale_charge_amount is DBNull. A stored 0 returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issale_charge_amountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn)
            End Function
            
            ''' <summary>
            ''' Clears sale_charge_amount. Issale_charge_amountNull returns True afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsale_charge_amountNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_amountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when sale_charge_rate is DBNull. Test this before the Double read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issale_charge_rateNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in sale_charge_rate instead of a 0 rate, so a missing rate stays
            ''' distinguishable from a zero one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsale_charge_rateNull()
                Me(Me.tableSELDALIX_GetForceSellTransaction.sale_charge_rateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when currency holds DBNull. This is the guard for reading the currency string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IscurrencyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_GetForceSellTransaction.currencyColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
