' Typed row classes nested in the DsProGenBo dataset give the columns of several result tables
' named, typed properties over the Object-valued DataRow indexer. Row constructors attach the row
' to its table, cast that table once to its typed table class and keep it in a field. Each
' property, null test and null setter then uses that table's column objects to read or write one
' cell of the row. The two sp_BBG_ZALRORENTran row classes pair their properties with IsXNull and
' SetXNull members and turn a DBNull read into a StrongTypingException. The _RadarAuditTrn and
' holding rows convert cells without that guard, and three row classes expose no typed columns.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_BBG_ZALRORENTranBndEqtCisRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute makes the debugger step over these accessors, so
            ''' put breakpoints in the callers instead. The getter reads the Price cell through the
            ''' cached typed table's column object and converts it to Double. A stored 99.75 returns
            ''' 99.75. A DBNull cell fails the conversion and is reported as a
            ''' StrongTypingException, so call IsPriceNull first when the cell may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    ' The Try wraps only the read and the conversion, and the catch is narrowed to
                    ' InvalidCastException, which is what converting DBNull to Double raises.
                    ' Other exceptions from the indexer pass through unchanged, such as the one
                    ' raised when reading a deleted row.
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast failure is kept as the inner exception. The message
                        ' names both the column and the table, so a logged error shows which cell
                        ' was empty.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is boxed and passed to the DataRow indexer. The indexer checks it
                    ' against the column's data type and constraints and raises the table's
                    ' ColumnChanging and ColumnChanged events. Price is a Double and cannot carry
                    ' DBNull, so SetPriceNull is needed to empty the cell.
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Broker is a String, but a DBNull cell still fails the String conversion. A missing
            ''' broker therefore surfaces as StrongTypingException, not as Nothing. Code that wants
            ''' to treat a missing broker as blank must test IsBrokerNull itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Broker() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Broker' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing a string here replaces any earlier DBNull, so IsBrokerNull returns
                    ' False afterwards.
                    Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull is True when the cell holds DBNull. A newly created row whose column
            ''' has no default value reports True here until Security is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same object as DBNull.Value. Because the write goes through
            ''' the indexer, a column that disallows nulls rejects it with NoNullAllowedException
            ''' rather than storing it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurityNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checking here before reading Side avoids the StrongTypingException that the typed
            ''' getters raise on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSideNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn)
            End Function
            
            ''' <summary>
            ''' After this call IsSideNull returns True, and typed reads of Side throw until a
            ''' string is written again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSideNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A zero quantity and a missing one are different here. A cell holding 0 gives False,
            ''' and only DBNull gives True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsQuantityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull instead of 0 keeps IsQuantityNull True, so later readers can still
            ''' tell the quantity is unknown.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetQuantityNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when the Account cell holds DBNull, so use it to guard typed
            ''' Account reads.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccountNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn)
            End Function
            
            ''' <summary>
            ''' Empties the Account cell through the indexer, subject to the column's AllowDBNull
            ''' setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccountNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: for a row whose Price cell is DBNull this returns True. After setting Price
            ''' to 101.5 it returns False, and the getter returns 101.5.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn)
            End Function
            
            ''' <summary>
            ''' The Double setter cannot carry DBNull, so this is the way to empty Price.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading Broker to avoid the StrongTypingException on an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBrokerNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn)
            End Function
            
            ''' <summary>
            ''' Afterwards IsBrokerNull returns True until a new Broker string is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBrokerNull()
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_BBG_ZALRORENTranCisRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor. Members read
            ''' column objects from it, which avoids looking columns up by name on each access.
            ''' </summary>
            Private tablesp_BBG_ZALRORENTranCis As sp_BBG_ZALRORENTranCisDataTable
            
            ''' <summary>
            ''' Friend limits row creation to code in this assembly. The base constructor attaches
            ''' the row to the table carried by the DataRowBuilder, which is what makes Me.Table
            ''' valid on the next line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if that table is not an
                ' sp_BBG_ZALRORENTranCisDataTable, so this row type can only be built for that
                ' table.
                Me.tablesp_BBG_ZALRORENTranCis = CType(Me.Table,sp_BBG_ZALRORENTranCisDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads the Security cell as a String. An empty cell gives StrongTypingException, so
            ''' guard the read with IsSecurityNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Security() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Security' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Quantity is Decimal, so a cell holding 1500.25 returns exactly 1500.25 with no
            ''' binary rounding. A DBNull cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Quantity() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter adds no range or sign check. Zero and negative values are stored
                    ' as given, limited only by the column's own constraints.
                    Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Side is read as plain text, and no set of allowed values is checked here in either
            ''' direction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Side() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.SideColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Side' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.SideColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Price is Double while Quantity is Decimal, so a price such as 0.1 is held as the
            ''' nearest binary value. In Visual Basic, arithmetic that mixes the two converts the
            ''' Decimal to Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Account follows the same guarded pattern: a String conversion, with DBNull reported
            ''' as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Account() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Broker is read with the same guarded conversion as Account, and there is no fallback
            ''' value for an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Broker() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Broker' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property uses an underscore where the error text spells the column 'Trade Date'
            ''' with a space. Date is a value type with no null, so a DBNull cell throws
            ''' StrongTypingException instead of returning a default date. Test IsTrade_DateNull
            ''' first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Trade_Date() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Trade Date' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Settlement_Date is read and written independently of Trade_Date, and nothing here
            ''' checks that one falls after the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Settlement_Date() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Settlement Date' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when Security holds DBNull. This is the guard for the Security getter above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn)
            End Function
            
            ''' <summary>
            ''' Empties Security, after which the getter throws until a value is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurityNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes an unknown quantity from a stored 0, which would return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsQuantityNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull rather than 0, so the quantity reads as unknown instead of zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetQuantityNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Side getter, since that getter has no fallback for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSideNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.SideColumn)
            End Function
            
            ''' <summary>
            ''' Empties Side through the indexer, subject to the column's AllowDBNull setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSideNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.SideColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a row with Price 250.0 returns False. After SetPriceNull it returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn)
            End Function
            
            ''' <summary>
            ''' The Double setter cannot carry DBNull, so this is the way to empty Price.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Account getter. It returns True only for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccountNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn)
            End Function
            
            ''' <summary>
            ''' Empties Account, and IsAccountNull returns True afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccountNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Broker getter. It returns True only when the cell holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBrokerNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn)
            End Function
            
            ''' <summary>
            ''' Empties Broker, after which typed Broker reads throw StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBrokerNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading Trade_Date, because a Date property cannot return an empty
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrade_DateNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn)
            End Function
            
            ''' <summary>
            ''' The Date setter cannot store DBNull, so this is the way to clear the trade date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrade_DateNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for Settlement_Date, which throws on DBNull like Trade_Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettlement_DateNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn)
            End Function
            
            ''' <summary>
            ''' Clears the settlement date without touching Trade_Date, since each date cell is
            ''' independent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettlement_DateNull()
                Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _RadarAuditTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference that every property in this class uses to reach its column
            ''' objects.
            ''' </summary>
            Private table_RadarAuditTrn As _RadarAuditTrnDataTable
            
            ''' <summary>
            ''' Built the same way as the other rows: attach to the builder's table, then cast it
            ''' once. A table of another type fails the cast here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_RadarAuditTrn = CType(Me.Table,_RadarAuditTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter has no Try block, and this class declares no IsXNull or SetXNull members.
            ''' A DBNull cell therefore raises a bare InvalidCastException from the String
            ''' conversion. Callers can test first with the base IsNull and the table's
            ''' FundNameColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.FundNameColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This Attribute is a column property, not a .NET attribute. It reads the cell like
            ''' FundName and has the same unguarded null behaviour.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Attribute() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.AttributeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.AttributeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String conversion with no guard, so an empty cell throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvType() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.nvTypeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.nvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written like the other string columns here, and no value list is enforced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitType() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.LimitTypeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.LimitTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal, so a stored 12.50 comes back as exactly 12.50. DBNull throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnTestValue() As Decimal
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.mnTestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.mnTestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal like mnTestValue. The setter stores zero or negative values as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnDeno() As Decimal
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.mnDenoColumn),Decimal)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.mnDenoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double rather than Decimal, so values are binary approximations and comparisons
            ''' against exact decimal figures may differ slightly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fMandate() As Double
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.fMandateColumn),Double)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.fMandateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String read. Values compare as text, so case and padding matter to
            ''' callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded String conversion as qFundCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Co_ID is typed as String, so "7" and "07" are different values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Co_ID() As String
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.Co_IDColumn),String)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.Co_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so a DBNull cell cannot be returned and raises
            ''' InvalidCastException from the conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.table_RadarAuditTrn.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.table_RadarAuditTrn.ValueDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spRollTBRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference. This class declares no column properties, so cells of these
            ''' rows are reached through the base DataRow indexer.
            ''' </summary>
            Private tablespRollTB As spRollTBDataTable
            
            ''' <summary>
            ''' Attaches the row to the builder's table and casts it to spRollTBDataTable. Any other
            ''' table type fails the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablespRollTB = CType(Me.Table,spRollTBDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_UpdateRatingStageFrmBPAMStaticRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference. With no column properties declared here, callers use the base
            ''' indexer for cells.
            ''' </summary>
            Private tablesp_UpdateRatingStageFrmBPAMStatic As sp_UpdateRatingStageFrmBPAMStaticDataTable
            
            ''' <summary>
            ''' Attaches the row and casts its table once, so this row type only works with that
            ''' table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_UpdateRatingStageFrmBPAMStatic = CType(Me.Table,sp_UpdateRatingStageFrmBPAMStaticDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_UpdateBNDStagePdfHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference. Cells of this row type are reached only through the base
            ''' DataRow indexer.
            ''' </summary>
            Private tablesp_UpdateBNDStagePdfHst As sp_UpdateBNDStagePdfHstDataTable
            
            ''' <summary>
            ''' Same construction as the other rows, with the cast tying this row type to
            ''' sp_UpdateBNDStagePdfHstDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_UpdateBNDStagePdfHst = CType(Me.Table,sp_UpdateBNDStagePdfHstDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Attaches the row to the builder's table and caches it as the typed holding table.
            ''' Every property below reads its column objects from that reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable)
            End Sub
            
            ''' <summary>
            ''' Integer conversion: a stored 1 returns 1. There is no Try block, so a DBNull cell
            ''' throws InvalidCastException rather than StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Date read. An empty cell throws instead of returning a default date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is read as text with no null guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String read with no guard, kept separate from the Integer qMasterFlag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Date read, independent of HistoryDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written independently of PurchaseDate and HistoryDate, and no ordering
            ''' among the three dates is enforced here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
