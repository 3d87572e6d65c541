' Gives typed read and write access to single columns of rows in three tables of the DsProGenBo
' DataSet: sp_ClientViewTrans, aaServiceView and LorvoVexPositionTrn. Each property goes through
' the row's default indexer, keyed by a DataColumn object held on the row's typed table, and
' converts the boxed value to the declared type with CType. Some string getters trap the failed
' cast of a DBNull and rethrow it as StrongTypingException. Those columns also have an IsXNull and
' SetXNull pair. The other getters let the raw InvalidCastException escape. Callers should test
' IsXNull before reading a column that can hold DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_ClientViewTransRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter looks the column up by its DataColumn object on tablesp_ClientViewTrans, not
        ''' by name. A column object that belongs to another table makes the DataRow indexer throw
        ''' ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' There is no DBNull guard here. If the cell holds DBNull, CType cannot turn it
                ' into a String and throws InvalidCastException directly, not
                ' StrongTypingException.
                Return CType(Me(Me.tablesp_ClientViewTrans.ParcelIDColumn),String)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. For a row that is attached to a table and Unchanged, RowState becomes
                ' Modified. The value must convert to the column's DataType, or the DataRow
                ' rejects it with ArgumentException.
                Me(Me.tablesp_ClientViewTrans.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleID also appears on LorvoVexPositionTrnRow. The two are separate columns on
        ''' separate tables, and this code does not link them. To match rows across the two tables,
        ''' compare the string values that the properties return.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                ' The value comes back as the boxed String that the row stores. DBNull fails in
                ' the cast in the same way as in ParcelID.
                Return CType(Me(Me.tablesp_ClientViewTrans.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_ClientViewTrans.SettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The read and write path is the same as for ParcelID. There is no null helper pair for
        ''' this column, so a DBNull here can only be detected by catching InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tablesp_ClientViewTrans.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_ClientViewTrans.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTrnCode also exists on LorvoVexPositionTrnRow. Its column object belongs to that table,
        ''' so the two accessors cannot be swapped, because the indexer checks that the column
        ''' belongs to this row's table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablesp_ClientViewTrans.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_ClientViewTrans.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OriCode is one of the guarded columns. Read IsOriCodeNull first, or be ready for
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriCode() As String
            Get
                Try 
                    ' When the cell holds DBNull, CType throws InvalidCastException. The Catch
                    ' below turns only that exception type into the column-specific error.
                    Return CType(Me(Me.tablesp_ClientViewTrans.OriCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException. Callers that
                    ' catch only InvalidCastException will miss this failure, because
                    ' StrongTypingException derives from DataException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriCode' in table 'sp_ClientViewTrans' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a String stores it as is. To put DBNull back, call SetOriCodeNull
                ' rather than passing a value here.
                Me(Me.tablesp_ClientViewTrans.OriCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName is guarded like OriCode. A DBNull read reaches the caller as
        ''' StrongTypingException, and IsFundNameNull lets the caller avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewTrans.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and the table, so a failure can be traced to
                    ' this accessor without a stack walk.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_ClientViewTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewTrans.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrnDesc follows the same guarded pattern: a Try around the cast, with its own
        ''' IsTrnDescNull and SetTrnDescNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Try 
                    ' If the stored value is not DBNull, the cast only unboxes the String, and the
                    ' Catch is never reached.
                    Return CType(Me(Me.tablesp_ClientViewTrans.TrnDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDesc' in table 'sp_ClientViewTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewTrans.TrnDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UPFrCharRate1 is the only Double column on this row. A stored 0.05 comes back as 0.05
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharRate1() As Double
            Get
                ' There is no guard and no null helper. A DBNull cell throws InvalidCastException
                ' from CType, so rows that can hold DBNull here cannot be read safely through this
                ' property.
                Return CType(Me(Me.tablesp_ClientViewTrans.UPFrCharRate1Column),Double)
            End Get
            Set
                ' A Double is boxed into the cell. If the column's DataType is not Double, the
                ' DataRow converts the value or rejects it.
                Me(Me.tablesp_ClientViewTrans.UPFrCharRate1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockName is the last guarded string column on this row. It pairs with IsStockNameNull
        ''' and SetStockNameNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewTrans.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This is the same wrapping as the other guarded getters. Only
                    ' InvalidCastException is converted, so other exceptions from the indexer pass
                    ' through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_ClientViewTrans' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewTrans.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The method tests the CumUnits cell with DataRow.IsNull by column object. It returns True
        ''' only for DBNull, not for zero or an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCumUnitsNull() As Boolean
            ' IsNull does not convert the value, so it is safe to call on a cell that the typed
            ' getters would fail to cast.
            Return Me.IsNull(Me.tablesp_ClientViewTrans.CumUnitsColumn)
        End Function
        
        ''' <summary>
        ''' Writes the null marker into CumUnits. After this call, IsCumUnitsNull returns True until
        ''' a real value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCumUnitsNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. Whether the write is accepted
            ' depends on the column's AllowDBNull setting.
            Me(Me.tablesp_ClientViewTrans.CumUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The PaymentRef cell is tested for DBNull. Use this check before any read of the column's
        ''' value on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaymentRefNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewTrans.PaymentRefColumn)
        End Function
        
        ''' <summary>
        ''' Clears PaymentRef to DBNull through the indexer. Like any indexer write, this raises the
        ''' column change events and can mark the row Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaymentRefNull()
            Me(Me.tablesp_ClientViewTrans.PaymentRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' AgentCode null test. It returns False for an empty string, because only DBNull counts as
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewTrans.AgentCodeColumn)
        End Function
        
        ''' <summary>
        ''' Sets AgentCode to DBNull, subject to the column's AllowDBNull setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentCodeNull()
            Me(Me.tablesp_ClientViewTrans.AgentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the OriCode getter. For example, after SetOriCodeNull this returns True, and
        ''' reading OriCode would throw StrongTypingException. After the setter assigns any String
        ''' it returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewTrans.OriCodeColumn)
        End Function
        
        ''' <summary>
        ''' This is the only supported way in this type to store DBNull in OriCode, because the
        ''' property setter is typed as String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriCodeNull()
            Me(Me.tablesp_ClientViewTrans.OriCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks FundName for DBNull so that the guarded getter can be skipped rather than caught.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewTrans.FundNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears FundName to DBNull. A later read of FundName then throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablesp_ClientViewTrans.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks TrnDesc for DBNull before the guarded getter runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewTrans.TrnDescColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in TrnDesc through the same indexer path as the setter, so the same change
        ''' events fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDescNull()
            Me(Me.tablesp_ClientViewTrans.TrnDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks StockName for DBNull, matching the guarded StockName getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewTrans.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockName. After this call, IsStockNameNull is True and the getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablesp_ClientViewTrans.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaServiceViewRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed reference to the owning table. It is set once in the constructor, and every
        ''' accessor below uses it to reach its column objects.
        ''' </summary>
        Private tableaaServiceView As aaServiceViewDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can create a row. The
        ''' DataRowBuilder is supplied by the DataTable's own row-creation path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only available after the
            ' DataRow is bound to the builder's table.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder's table is not an
            ' aaServiceViewDataTable. Without this field set, every accessor would fail.
            Me.tableaaServiceView = CType(Me.Table,aaServiceViewDataTable)
        End Sub
        
        ''' <summary>
        ''' ServiceID has no DBNull guard. A DBNull cell makes the Integer cast throw
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceID() As Integer
            Get
                ' CType unboxes an Integer directly. If the stored value is of another numeric
                ' type it is converted, and a value outside the Integer range throws
                ' OverflowException.
                Return CType(Me(Me.tableaaServiceView.ServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaServiceView.ServiceIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The returned Date carries any time part that is stored in the cell. Unguarded, so DBNull
        ''' throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceDate() As Date
            Get
                Return CType(Me(Me.tableaaServiceView.ServiceDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaServiceView.ServiceDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode also exists on LorvoVexPositionTrnRow. These are separate columns, joined only
        ''' if calling code compares the values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaServiceView.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaServiceView.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Caller is an unguarded String column, with the same DBNull failure as the other plain
        ''' getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Caller() As String
            Get
                Return CType(Me(Me.tableaaServiceView.CallerColumn),String)
            End Get
            Set
                Me(Me.tableaaServiceView.CallerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is a string column named Type. It returns the cell's text, and
        ''' row.GetType() is still the way to get the row's runtime type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableaaServiceView.TypeColumn),String)
            End Get
            Set
                Me(Me.tableaaServiceView.TypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ActionRequired is Boolean and unguarded. A DBNull cell throws InvalidCastException, so a
        ''' DBNull cell cannot be read as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActionRequired() As Boolean
            Get
                Return CType(Me(Me.tableaaServiceView.ActionRequiredColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaServiceView.ActionRequiredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remarks is the only guarded column in aaServiceView. The same name on
        ''' LorvoVexPositionTrnRow has no guard and no null helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try 
                    ' This read can fail only on DBNull. The Catch below maps that failure to
                    ' StrongTypingException.
                    Return CType(Me(Me.tableaaServiceView.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names aaServiceView, which tells it apart from the
                    ' sp_ClientViewTrans messages when exceptions are logged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'aaServiceView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a String stores it directly. Use SetRemarksNull to clear the cell
                ' instead.
                Me(Me.tableaaServiceView.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            ' Returns True only when Remarks holds DBNull. Check it before reading Remarks to
            ' avoid StrongTypingException.
            Return Me.IsNull(Me.tableaaServiceView.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            ' Stores DBNull in Remarks, subject to the column's AllowDBNull setting.
            Me(Me.tableaaServiceView.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' As with aaServiceViewRow, the constructor is Friend and receives its DataRowBuilder from
        ''' the table's row-creation path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, and that binding must happen before
            ' the typed cast below can read Me.Table.
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table is not a
            ' LorvoVexPositionTrnDataTable. All accessors depend on this field being set here.
            Me.tableLorvoVexPositionTrn = CType(Me.Table,LorvoVexPositionTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' qEventTrxID is an unguarded String. No null helper exists for any column of this row, so
        ''' each getter throws InvalidCastException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This accessor uses this table's qTrnCode column, not the column of the same name on
        ''' sp_ClientViewTrans.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike aaServiceViewRow.Remarks, this getter has no Try. A DBNull here surfaces as
        ''' InvalidCastException, not StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.SettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleGroup is read and written as a plain String, beside SettleID. No rule in this code
        ''' ties the two values together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qVoucherIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qVoucherIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MasterBuyID is an unguarded String key. An empty string is returned as is, and only
        ''' DBNull fails the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.MasterBuyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTranMethod is a Short. If the cell holds another numeric type, CType converts it, and a
        ''' value such as 40000, outside -32768 to 32767, throws OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qCDSAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate is the first of six Date columns on this row. None of them is guarded, so each
        ''' throws InvalidCastException when its cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValueDate returns the stored Date with its time part. The code sets no order between the
        ''' six dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.PayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityDate is read the same way as the other dates. A DBNull cell cannot be read as a
        ''' default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.AccDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RevDate is the last of the Date columns, with the same unguarded cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranPrice is Double, like fTranRefPrice, WSPrice, WSYTM and ExchgRateSF. WSProfit and
        ''' WSSettledValue are Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fTranRefPrice() As Double
            Get
                ' The value is returned unboxed as Double. A DBNull cell throws
                ' InvalidCastException.
                Return CType(Me(Me.tableLorvoVexPositionTrn.fTranRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.fTranRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.WSPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.WSPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WSYTM is Double, so its precision is that of binary floating point. Equality tests on it
        ''' can fail after arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSYTM() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.WSYTMColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.WSYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WSProfit is Decimal. In Visual Basic, Decimal combined with Double gives Double. Under
        ''' Option Strict Off, assigning such a result back here narrows it without a compile error.
        ''' For example, 100.10D * 1.0 becomes a Double before it is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.WSProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.WSProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WSSettledValue keeps Decimal precision only if it is assigned Decimal values. A Double
        ''' passed to this setter is implicitly converted to Decimal under Option Strict Off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSSettledValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.WSSettledValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.WSSettledValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettCurrency is stored as free text. This code applies no format or length check beyond
        ''' what the column itself enforces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentEntity is unguarded. DBNull surfaces as InvalidCastException from the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContractNote has the same String path as the other columns of this row, with no null
        ''' helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ContractNoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRateSF is the last accessor on this row. It is a Double with no DBNull guard, so a
        ''' stored 1.25 comes back as 1.25, and DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
