' Defines typed row classes nested in the DsProGenBo dataset. Each class is a DataRow subclass
' that caches its owning typed table and reads or writes cells through that table's column
' objects. A row is built only by its table through a DataRowBuilder, and the constructor casts
' Me.Table once. Every accessor after that goes through the cached reference. Getters cast the
' boxed cell value to the column's .NET type; in sp_BBG_ZALRORENTranBndEqtCisRow and
' sp_BBG_ZALRORENTranCisRow, a DBNull cell is rethrown as StrongTypingException, and paired
' Is...Null and Set...Null methods let callers test for or write DBNull before touching a typed
' getter. The other classes expose either unwrapped getters or only a constructor, leaving their
' cells to the base DataRow indexer.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranBndEqtCisRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every accessor in this file carries DebuggerNonUserCode, so the debugger steps over it
        ''' by default; set a breakpoint inside the accessor itself to stop in it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                ' CType unboxes the stored Double. If the cell holds DBNull, the cast throws
                ' InvalidCastException, which is rethrown as StrongTypingException with the
                ' original kept as InnerException. For example, a cell of 101.25 returns 101.25,
                ' while an empty cell raises the exception, so call IsPriceNull first when the
                ' column may be empty.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double argument is boxed and stored through the base DataRow indexer, which
                ' raises the table's column-change events. An Unchanged row becomes Modified,
                ' while an Added row stays Added.
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Broker() As String
            Get
                ' Only DBNull fails here. A stored empty string is a real value and comes back as
                ' an empty string, not as an exception.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, which is what identifies
                    ' the failing read when several row types share a column called Broker.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Broker' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write is addressed by the DataColumn object held in the table field rather
                ' than by name, so no column lookup by string happens on each assignment.
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityNull() As Boolean
            ' DataRow.IsNull compares the cell with DBNull. This is the guard to call before any
            ' typed getter that would otherwise throw on an empty cell.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it marks the cell empty,
            ' so the matching Is...Null test then returns True.
            Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSideNull() As Boolean
            ' Tests only the Side cell; each column of the row can be DBNull independently of the
            ' others.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSideNull()
            ' This write raises the same column-change events as assigning an ordinary value, so
            ' handlers on the table see the clearing as an edit.
            Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantityNull() As Boolean
            ' As with the other tests, the column object comes from the cached table field, so the
            ' check costs no lookup by column name.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuantityNull()
            ' After this call, IsQuantityNull returns True until a non-null value is assigned to
            ' the cell again.
            Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNull() As Boolean
            ' Returns False for a cell holding an empty string; only DBNull counts as null.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNull()
            ' Clearing one cell leaves every other cell of the row untouched, so a row whose
            ' Account and Broker should both be empty needs both Set...Null calls.
            Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' True exactly in the case where the Price getter above throws instead of returning a
            ' Double.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            ' The Price setter takes only a Double and so cannot store DBNull; this method is how
            ' the typed API empties the cell.
            Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerNull() As Boolean
            ' Check this before reading Broker, whose getter rethrows a DBNull cell as
            ' StrongTypingException.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerNull()
            ' Clears the Broker cell; a later Broker read throws until a string is assigned again.
            Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.BrokerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_BBG_ZALRORENTranCisRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned in this class, so every accessor below
        ''' works against the same typed table that built the row.
        ''' </summary>
        Private tablesp_BBG_ZALRORENTranCis As sp_BBG_ZALRORENTranCisDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so rows come from the owning table through a DataRowBuilder,
        ''' not from callers. The cast stores the typed table so that every accessor reaches its
        ''' column objects directly, without a lookup by name. If the row's table is not an
        ''' sp_BBG_ZALRORENTranCisDataTable, the cast throws InvalidCastException and the row is never
        ''' built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BBG_ZALRORENTranCis = CType(Me.Table,sp_BBG_ZALRORENTranCisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Security() As String
            Get
                ' Reads the cell by column object. A stored string, including an empty one, comes
                ' back unchanged, while DBNull fails the cast and is rethrown below.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                End Try
            End Get
            Set
                ' The base indexer converts the assigned value to the column's data type before
                ' storing it, then raises the column-change events.
                Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                ' Decimal holds exact base-ten values, so a stored 1500.25 comes back as exactly
                ' 1500.25. A DBNull cell throws InvalidCastException, which the catch wraps.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal argument is boxed into the cell as given; this setter applies no
                ' rounding or scaling.
                Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Side() As String
            Get
                ' Same read-and-wrap pattern as Security; test IsSideNull before reading when the
                ' cell may be empty.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                ' Unlike Quantity, Price is read as a Double. A value such as 0.1 is therefore
                ' held in binary floating point and need not match its decimal text exactly.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a Double never produces DBNull, so clearing this cell has to go through
                ' SetPriceNull.
                Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Account() As String
            Get
                ' An empty Account cell raises StrongTypingException here instead of returning
                ' Nothing or an empty string.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Broker() As String
            Get
                ' Same pattern as the other string columns: the cell's string is returned as
                ' stored, and DBNull is rethrown as StrongTypingException.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trade_Date() As Date
            Get
                ' Date is a value type with no null, so a DBNull cell cannot be represented and
                ' always ends in the catch below. The message spells the column 'Trade Date' with
                ' a space while the property is Trade_Date, so search on that spelling when
                ' tracing the failure from a log.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trade Date' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assigned Date is boxed and stored as is; the time-of-day part, if any, is
                ' kept.
                Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Settlement_Date() As Date
            Get
                ' Read independently of Trade_Date. Either date cell can be DBNull while the other
                ' holds a value, so each needs its own null test.
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message uses the spelling 'Settlement Date' with a space, unlike the
                    ' property name Settlement_Date.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Settlement Date' in table 'sp_BBG_ZALRORENTranCis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityNull() As Boolean
            ' Security's getter above throws on DBNull, so this test is the way to read the column
            ' without a Try block.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityNull()
            ' Empties the Security cell; the Security getter then throws until a string is written
            ' again.
            Me(Me.tablesp_BBG_ZALRORENTranCis.SecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantityNull() As Boolean
            ' Check before reading Quantity, because a DBNull cell cannot become a Decimal and the
            ' getter throws.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuantityNull()
            ' Quantity's setter takes a Decimal and cannot store DBNull, so this is the typed way
            ' to empty that cell.
            Me(Me.tablesp_BBG_ZALRORENTranCis.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSideNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.SideColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSideNull()
            Me(Me.tablesp_BBG_ZALRORENTranCis.SideColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' True means a read of Price would throw StrongTypingException instead of returning a
            ' Double.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            ' After this write, IsPriceNull returns True and the Price getter throws until a
            ' Double is assigned.
            Me(Me.tablesp_BBG_ZALRORENTranCis.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNull()
            Me(Me.tablesp_BBG_ZALRORENTranCis.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerNull() As Boolean
            ' Only DBNull makes this True; a Broker cell holding an empty string tests False.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerNull()
            Me(Me.tablesp_BBG_ZALRORENTranCis.BrokerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrade_DateNull() As Boolean
            ' Needed before reading Trade_Date, whose Date getter cannot return a null value.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrade_DateNull()
            ' The typed Trade_Date setter accepts only a Date, so this is how the cell is cleared
            ' through the typed API.
            Me(Me.tablesp_BBG_ZALRORENTranCis.Trade_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettlement_DateNull() As Boolean
            ' Tests only the settlement date cell; a row can have a trade date and no settlement
            ' date, or the reverse.
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettlement_DateNull()
            ' Raises the usual column-change events; handlers see this as an ordinary edit of the
            ' Settlement Date cell.
            Me(Me.tablesp_BBG_ZALRORENTranCis.Settlement_DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _RadarAuditTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table cast once at construction; the properties below read their column
        ''' objects from it.
        ''' </summary>
        Private table_RadarAuditTrn As _RadarAuditTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' A row created under any other table type fails this cast with InvalidCastException,
            ' so the row is never built.
            Me.table_RadarAuditTrn = CType(Me.Table,_RadarAuditTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' There is no Try/Catch in this class. A DBNull cell therefore makes CType throw a
                ' plain InvalidCastException rather than StrongTypingException, and because the
                ' class has no Is...Null helpers, callers that need a null test use DataRow.IsNull
                ' with the column object.
                Return CType(Me(Me.table_RadarAuditTrn.FundNameColumn),String)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attribute() As String
            Get
                ' Same unguarded cast as FundName: a string cell is returned as stored, and DBNull
                ' throws InvalidCastException.
                Return CType(Me(Me.table_RadarAuditTrn.AttributeColumn),String)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.AttributeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvType() As String
            Get
                ' Like the other string getters here, this gives no special handling to an empty
                ' cell.
                Return CType(Me(Me.table_RadarAuditTrn.nvTypeColumn),String)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.nvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                ' The string is returned as stored, with no trimming or case change.
                Return CType(Me(Me.table_RadarAuditTrn.LimitTypeColumn),String)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.LimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnTestValue() As Decimal
            Get
                ' Unboxes to Decimal. An empty cell throws InvalidCastException straight to the
                ' caller, because this getter does not catch it.
                Return CType(Me(Me.table_RadarAuditTrn.mnTestValueColumn),Decimal)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.mnTestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnDeno() As Decimal
            Get
                ' Returns the cell as a Decimal, exactly as stored; nothing here guards against a
                ' zero value, so any division by it is left to the caller.
                Return CType(Me(Me.table_RadarAuditTrn.mnDenoColumn),Decimal)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.mnDenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fMandate() As Double
            Get
                ' Double, unlike the two Decimal values above, so arithmetic combining them yields
                ' a Double. For example, a Decimal 200 times a Double 0.5 gives the Double 100.
                Return CType(Me(Me.table_RadarAuditTrn.fMandateColumn),Double)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.fMandateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Returned as the stored string; an empty cell throws InvalidCastException from
                ' the cast.
                Return CType(Me(Me.table_RadarAuditTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Same unguarded string read as qFundCode.
                Return CType(Me(Me.table_RadarAuditTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Co_ID() As String
            Get
                ' A string column read with no null handling; the setter below stores whatever
                ' string it is given.
                Return CType(Me(Me.table_RadarAuditTrn.Co_IDColumn),String)
            End Get
            Set
                Me(Me.table_RadarAuditTrn.Co_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                ' Date cannot hold null, so a DBNull ValueDate cell always throws here; check
                ' DataRow.IsNull on the column before reading when the cell may be empty.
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
        ''' This is the only state the row keeps. Without typed properties, its cells are reached
        ''' through the inherited DataRow indexer by column name or column object.
        ''' </summary>
        Private tablespRollTB As spRollTBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast still ties the row to its typed table and fails with InvalidCastException
            ' if the row's table is of another type.
            Me.tablespRollTB = CType(Me.Table,spRollTBDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_UpdateRatingStageFrmBPAMStaticRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This class declares no column accessors, so callers read and write its cells through the
        ''' base DataRow indexer.
        ''' </summary>
        Private tablesp_UpdateRatingStageFrmBPAMStatic As sp_UpdateRatingStageFrmBPAMStaticDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts the owning table once; a table of any other type makes construction throw.
            Me.tablesp_UpdateRatingStageFrmBPAMStatic = CType(Me.Table,sp_UpdateRatingStageFrmBPAMStaticDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_UpdateBNDStagePdfHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Like the other constructor-only rows, it exposes no typed properties of its own.
        ''' </summary>
        Private tablesp_UpdateBNDStagePdfHst As sp_UpdateBNDStagePdfHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cached reference is the only work done when the table builds this row.
            Me.tablesp_UpdateBNDStagePdfHst = CType(Me.Table,sp_UpdateBNDStagePdfHstDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the typed table so that the accessors below resolve their column objects
            ' through it, without a lookup by name.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Unboxes to Integer with no Try/Catch, so a DBNull cell surfaces as
                ' InvalidCastException to the caller.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' A DBNull HistoryDate cannot become a Date, so the cast throws
                ' InvalidCastException; guard with DataRow.IsNull when the cell may be empty.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' Returned as the stored string; DBNull throws from the cast.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' Same unguarded string read as ParcelID.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' An unguarded Date read; an empty cell throws InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' Read independently of PurchaseDate and HistoryDate; each date cell can be empty
                ' on its own, and an empty one throws here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentGENHolding.MarketValueDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
