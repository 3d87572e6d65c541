' Exposes rows of several result tables inside the typed DataSet DsProUTFFo, each as a DataRow
' subclass with one typed property per column. Each row keeps a reference to its owning typed
' table, and every property uses that table's DataColumn objects to read or write itself through
' the DataRow indexer. The Friend constructors cache that reference from the DataRowBuilder, so
' rows are created by their tables rather than by callers. Columns that can hold DBNull have an
' IsXNull/SetXNull pair, and their getters turn the cast failure into StrongTypingException.
' Callers should check IsXNull before reading such a property.
Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class pGetUTFSetDateRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads PayDate through the column object held by tablepGetUTFSetDate, so the lookup goes
        ''' by DataColumn rather than by name. A stored DBNull cannot be cast to Date, and the Try
        ''' exists only to catch that InvalidCastException. Code that may meet an empty PayDate
        ''' should call IsPayDateNull first instead of relying on the exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepGetUTFSetDate.PayDateColumn),Date)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated here. The message names both column
                    ' and table so the failing field can be identified from the text, and the
                    ' original cast error is kept as the inner exception.
                    Throw New StrongTypingException("The value for column 'PayDate' in table 'pGetUTFSetDate' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets the column check and convert the value
                ' and marks an unchanged row as Modified. A Date can never carry DBNull, so
                ' clearing the column has to go through SetPayDateNull instead of this setter.
                Me(Me.tablepGetUTFSetDate.PayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when PayDate holds DBNull. It is the guard that makes a following read of
        ''' PayDate safe, because the getter throws StrongTypingException in exactly that case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPayDateNull() As Boolean
            Return Me.IsNull(Me.tablepGetUTFSetDate.PayDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPayDateNull()
            ' Convert.DBNull is the same object as DBNull.Value, so after this call IsPayDateNull
            ' returns True and reading PayDate throws until a real date is assigned.
            Me(Me.tablepGetUTFSetDate.PayDateColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetUnitTransferByDateNGroupIDRow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning table, cast once to its typed class in the constructor, so every property
        ''' below reaches the typed column objects without recasting Me.Table on each access.
        ''' </summary>
        Private tablesp_GetUnitTransferByDateNGroupID As sp_GetUnitTransferByDateNGroupIDDataTable
        
        ''' <summary>
        ''' Friend constructor called by the typed table's row-creation path with its
        ''' DataRowBuilder. MyBase.New must run first because Me.Table is only bound once the base
        ''' row exists. The CType then throws InvalidCastException if the builder belongs to a table
        ''' of another type, so a row of this class can only live in a
        ''' sp_GetUnitTransferByDateNGroupIDDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetUnitTransferByDateNGroupID = CType(Me.Table,sp_GetUnitTransferByDateNGroupIDDataTable)
        End Sub
        
        ''' <summary>
        ''' Edit is one of the five columns of this row that carry a DBNull guard. Reading it when
        ''' empty raises StrongTypingException, so pair reads with IsEditNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Edit() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn),String)
                Catch e As InvalidCastException
                    ' The literal is split with & _ only for line length; the two pieces join into
                    ' a single message naming column Edit.
                    Throw New StrongTypingException("The value for column 'Edit' in table 'sp_GetUnitTransferByDateNGroupID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Any String, including one with no characters, is stored as a real value. Only
                ' SetEditNull makes IsEditNull return True.
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ID has no Try and no IsIDNull/SetIDNull pair. If the column ever holds DBNull, the CType
        ''' itself throws a plain InvalidCastException rather than StrongTypingException, so callers
        ''' catching only StrongTypingException would miss it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.IDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCode is read with the same unguarded cast as ID, so a DBNull here fails with
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.StockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.StockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundFrom is unguarded. FundTo below is guarded and has its own null pair, so only the
        ''' destination side of the fund pair can be tested for emptiness through this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundFrom() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundFromColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike FundFrom, this getter wraps the DBNull cast failure. Code reading both fund
        ''' columns should call IsFundToNull before FundTo but has no matching check for FundFrom.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundTo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundTo' in table 'sp_GetUnitTransferByDateNGroupID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AgentFrom follows the same split as the fund pair: this getter casts directly, while
        ''' AgentTo below is guarded and has IsAgentToNull/SetAgentToNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentFrom() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentFromColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The message literal is broken across two lines for length only and reads as one sentence
        ''' naming column AgentTo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentTo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AgentTo' in table 'sp_GetUnitTransferByDateNGroupID' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate and ValueDate cast straight to Date with no null pair. A DBNull in either
        ''' surfaces as InvalidCastException, and through this class they can only be set to actual
        ''' dates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.TradeDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Units is a Decimal, which cannot represent null, so IsUnitsNull is the only way to tell
        ''' an empty value from zero. A row whose Units is DBNull gives IsUnitsNull True and a
        ''' throwing getter, while a row holding 0 gives False and returns 0D.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Units' in table 'sp_GetUnitTransferByDateNGroupID' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount is guarded the same way as Units. An empty Amount throws StrongTypingException on
        ''' read, so check IsAmountNull before summing or comparing amounts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'sp_GetUnitTransferByDateNGroupID' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uploaded is a String read without a guard. A DBNull value throws InvalidCastException
        ''' from the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.UploadedColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.UploadedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExcludeCost and FullTransfer are Boolean casts with no null pair. Reading DBNull throws
        ''' InvalidCastException, so these properties only ever yield True or False and never an
        ''' unknown state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.ExcludeCostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullTransfer() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.FullTransferColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.FullTransferColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike Units and Amount, TransferFee is read without a guard and has no
        ''' SetTransferFeeNull. An empty fee throws InvalidCastException rather than
        ''' StrongTypingException, and a zero fee cannot be told apart from an unset one here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.TransferFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The five Is/Set pairs below cover exactly the five guarded getters: Edit, FundTo,
        ''' AgentTo, Units and Amount. Each Is method tests for DBNull through DataRow.IsNull on the
        ''' cached column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditNull()
            ' Storing DBNull goes through the same indexer as a normal assignment, so
            ' column-change handling and row-state tracking apply as for any edit.
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundToNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundToNull()
            ' After this call FundTo reads throw StrongTypingException until a new String is
            ' assigned.
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentToNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentToNull()
            ' Clears AgentTo to DBNull. AgentFrom has no counterpart, so the two agent columns
            ' cannot be cleared symmetrically.
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsNull()
            ' After this call Units reads throw until a Decimal is assigned again. Assigning 0D
            ' instead would make IsUnitsNull return False.
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            ' Clears Amount to DBNull. TransferFee cannot be cleared this way because it has no
            ' matching method.
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaUTFIncomeDistMethodCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference for this row, assigned once in the constructor and used by all
        ''' five properties to find their columns.
        ''' </summary>
        Private tableaaUTFIncomeDistMethodCalsavo As aaUTFIncomeDistMethodCalsavoDataTable
        
        ''' <summary>
        ''' Same construction as the other rows: the base row is bound first, then Me.Table is cast
        ''' to the typed table. The cast throws if the row belongs to a different table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaUTFIncomeDistMethodCalsavo = CType(Me.Table,aaUTFIncomeDistMethodCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property of this row (qFundCode, qStockCode, DistMethod, KeyInDate, KeyInBy) casts
        ''' directly, with no Try and no Is/Set null methods. Any DBNull in this table therefore
        ''' surfaces as InvalidCastException on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistMethod() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.DistMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.DistMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is a Date cast. It cannot represent an empty value, so a missing date shows up
        ''' only as the cast exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spUTFTrnProcessRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table used by every property of spUTFTrnProcessRow to reach its column
        ''' objects.
        ''' </summary>
        Private tablespUTFTrnProcess As spUTFTrnProcessDataTable
        
        ''' <summary>
        ''' Rows are built by the typed table through DataRowBuilder. The CType ties each row to a
        ''' spUTFTrnProcessDataTable and throws otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUTFTrnProcess = CType(Me.Table,spUTFTrnProcessDataTable)
        End Sub
        
        ''' <summary>
        ''' qUTFTrnID is the only column of this row read without a DBNull guard. Every other
        ''' property has a Try that rethrows as StrongTypingException, plus an Is/Set null pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablespUTFTrnProcess.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFTrnProcess.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUploadID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFTrnProcess.qUploadIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qUploadID' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFTrnProcess.qUploadIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Msg and ErrMsg can each be empty independently. Test IsMsgNull and IsErrMsgNull before
        ''' reading rather than relying on the exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFTrnProcess.MsgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Msg' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFTrnProcess.MsgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFTrnProcess.ErrMsgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ErrMsg' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFTrnProcess.ErrMsgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PassFlag is an Integer, so IsPassFlagNull is the only way to tell an unset flag from 0.
        ''' A DBNull flag makes the getter throw StrongTypingException, while a stored 0 returns 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespUTFTrnProcess.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFTrnProcess.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID and qEventID follow the same guarded pattern. Check IsqMasterIDNull or
        ''' IsqEventIDNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFTrnProcess.qMasterIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qMasterID' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFTrnProcess.qMasterIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFTrnProcess.qEventIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qEventID' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFTrnProcess.qEventIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is/Set pairs below match the six guarded columns of this row: qUploadID, Msg,
        ''' ErrMsg, PassFlag, qMasterID and qEventID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUploadIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.qUploadIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUploadIDNull()
            Me(Me.tablespUTFTrnProcess.qUploadIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.MsgColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgNull()
            Me(Me.tablespUTFTrnProcess.MsgColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsErrMsgNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.ErrMsgColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetErrMsgNull()
            Me(Me.tablespUTFTrnProcess.ErrMsgColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.PassFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            ' Clears PassFlag to DBNull. Setting 0 instead would leave IsPassFlagNull False and
            ' return 0 on read.
            Me(Me.tablespUTFTrnProcess.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.qMasterIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablespUTFTrnProcess.qMasterIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqEventIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.qEventIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqEventIDNull()
            Me(Me.tablespUTFTrnProcess.qEventIDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoUTFProcessSequenceCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Binds the base row first, then caches Me.Table cast to
        ''' BoUTFProcessSequenceCalsavoDataTable in tableBoUTFProcessSequenceCalsavo. The three
        ''' properties below depend on that field, and the cast throws if the row's table is of
        ''' another type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoUTFProcessSequenceCalsavo = CType(Me.Table,BoUTFProcessSequenceCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' qScriptID, Description and RootScript all cast directly, with no null guard or Is/Set
        ''' null methods, so a DBNull in any of them throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qScriptID() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.qScriptIDColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFProcessSequenceCalsavo.qScriptIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFProcessSequenceCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RootScript() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.RootScriptColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFProcessSequenceCalsavo.RootScriptColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
