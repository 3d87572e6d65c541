' Gives typed read and write access to the rows of three tables in the DsProAgyBo DataSet: agent
' trailer history, agent account history and account history detail. Each property reads or writes
' one cell through the base DataRow indexer. The column object comes from the row's owning table,
' so every access goes through that table reference rather than a name lookup. Writes follow
' normal DataRow behaviour, so they raise the table's ColumnChanging and ColumnChanged events and
' mark the row as modified. The trailer row wraps every read in a DBNull guard and pairs each
' column with a null test and a null-clearing method. The two account-history rows read without
' such guards and capture their table in the constructor.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_AgentTrailerHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' EndDate reads and writes one date cell of this trailer history row. The getter turns a
        ''' stored DBNull into a StrongTypingException, so callers must check IsEndDateNull first
        ''' whenever the column can be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                ' The Try is needed because CType cannot convert DBNull to a Date. Only
                ' InvalidCastException is caught, so any other exception raised by the indexer
                ' reaches the caller unchanged.
                Try 
                    ' The cell is indexed by the DataColumn object held on the table, not by its
                    ' name. The cell holds an Object, which CType unboxes or converts at run time.
                    Return CType(Me(Me.tablev_AgentTrailerHst.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' Example: a row loaded with EndDate empty reads as DBNull.Value, so the cast
                    ' throws InvalidCastException. That exception is rethrown here as
                    ' StrongTypingException, with the original kept as InnerException and the
                    ' column and table named in the message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'v_AgentTrailerHst' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date value can never be DBNull, so this setter always stores a real date.
                ' Clearing the cell has to go through SetEndDateNull. DataRow checks the value
                ' against the column's type and constraints before storing it.
                Me(Me.tablev_AgentTrailerHst.EndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Currency uses the same guarded read as EndDate. An empty cell does not come back as
        ''' Nothing or as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_AgentTrailerHst.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' An empty Currency cell fails the String conversion just as an empty date
                    ' does. Code that treats a missing currency as blank must test IsCurrencyNull
                    ' before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'v_AgentTrailerHst' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a string here replaces the cell's value through the DataRow indexer. Any
                ' length limit set on the column is enforced by DataRow, not by this property.
                Me(Me.tablev_AgentTrailerHst.CurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrailerComm is a Decimal amount with the same DBNull guard. An empty amount is never
        ''' reported as 0, so code that totals these rows must test IsTrailerCommNull and decide for
        ''' itself whether to skip or default the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerComm() As Decimal
            Get
                Try 
                    ' The stored Object is converted to Decimal here. Example: a cell holding
                    ' 125.50 comes back as 125.50 unchanged, because this property does no
                    ' rounding or scaling.
                    Return CType(Me(Me.tablev_AgentTrailerHst.TrailerCommColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message names TrailerComm and v_AgentTrailerHst so the failing column
                    ' can be identified without inspecting the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrailerComm' in table 'v_AgentTrailerHst' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Decimal can never be DBNull, so setting a value always stores a number.
                ' Clearing the cell is left to SetTrailerCommNull.
                Me(Me.tablev_AgentTrailerHst.TrailerCommColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrailerCommTax follows the same pattern as TrailerComm. It is stored independently of
        ''' it, so nothing here keeps the two amounts consistent with each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerCommTax() As Decimal
            Get
                Try 
                    ' Reading an empty TrailerCommTax cell makes this cast throw, which the Catch
                    ' below turns into StrongTypingException.
                    Return CType(Me(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrailerCommTax' in table 'v_AgentTrailerHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsEndDateNull tests the cell with DataRow.IsNull without converting it. This is how
        ''' callers avoid the exception the EndDate getter throws on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.EndDateColumn)
        End Function
        
        ''' <summary>
        ''' SetEndDateNull is the typed way to empty EndDate, because the EndDate setter only
        ''' accepts a real Date. If the column does not allow nulls, DataRow rejects the assignment
        ''' with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndDateNull()
            ' Convert.DBNull is the same object as DBNull.Value. After this call, IsEndDateNull
            ' returns True and the EndDate getter throws until a date is assigned again.
            Me(Me.tablev_AgentTrailerHst.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsCurrencyNull is the check to make before reading Currency when the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.CurrencyColumn)
        End Function
        
        ''' <summary>
        ''' SetCurrencyNull empties Currency by storing DBNull. Afterwards the Currency getter
        ''' throws StrongTypingException rather than returning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrencyNull()
            Me(Me.tablev_AgentTrailerHst.CurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsTrailerCommNull distinguishes an empty TrailerComm from a stored 0, which the getter
        ''' cannot do because it throws on empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrailerCommNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.TrailerCommColumn)
        End Function
        
        ''' <summary>
        ''' SetTrailerCommNull stores DBNull in TrailerComm. This differs from assigning 0:
        ''' IsTrailerCommNull reports True only after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrailerCommNull()
            Me(Me.tablev_AgentTrailerHst.TrailerCommColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsTrailerCommTaxNull tests the TrailerCommTax cell the same way IsTrailerCommNull tests
        ''' its amount. The two tests are independent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrailerCommTaxNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn)
        End Function
        
        ''' <summary>
        ''' SetTrailerCommTaxNull clears only TrailerCommTax. TrailerComm keeps whatever value it
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrailerCommTaxNull()
            Me(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentAccountHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This field holds a typed reference to the owning table. It is set once in the
        ''' constructor, and every property below reads its column objects through it.
        ''' </summary>
        Private table_AgentAccountHst As _AgentAccountHstDataTable
        
        ''' <summary>
        ''' The base DataRow constructor takes a DataRowBuilder, so rows of this type are created by
        ''' the table as new rows are made. Callers never construct them directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New has to run first, because it attaches the row to its table. Until it has
            ' run, Me.Table is not available for the cast on the next line.
            MyBase.New(rb)
            ' If the table supplied by the builder is not an _AgentAccountHstDataTable, this CType
            ' throws InvalidCastException. That ties this row class to that one table type.
            Me.table_AgentAccountHst = CType(Me.Table,_AgentAccountHstDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the trailer row, these getters have no Try/Catch. An empty cell raises the
        ''' conversion's own InvalidCastException instead of StrongTypingException, and this class
        ''' offers no null test methods, so DataRow.IsNull on the column is the way to check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property closeDate() As Date
            Get
                ' Example: if closeDate holds DBNull, CType(DBNull.Value, Date) throws
                ' InvalidCastException here. The resulting message names the types involved but
                ' not the column or the table.
                Return CType(Me(Me.table_AgentAccountHst.closeDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.closeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qAgentCode is a string column read with the same unguarded cast. An empty cell throws
        ''' rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentAccountHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                ' Currency here is a separate column in a separate table from the trailer row's
                ' Currency. Nothing in this class keeps the two in step.
                Return CType(Me(Me.table_AgentAccountHst.CurrencyColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrevCloseDate() As Date
            Get
                ' PrevCloseDate is stored independently of closeDate. The setters enforce no
                ' ordering between the two dates, so a previous date later than closeDate is
                ' accepted.
                Return CType(Me(Me.table_AgentAccountHst.PrevCloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.PrevCloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lastPaidDate() As Date
            Get
                ' lastPaidDate returns whatever Date was last stored, and any Date value is
                ' accepted on write.
                Return CType(Me(Me.table_AgentAccountHst.lastPaidDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.lastPaidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolume() As Decimal
            Get
                ' SaleVolume is an ordinary stored Decimal. The property neither computes nor
                ' rounds it.
                Return CType(Me(Me.table_AgentAccountHst.SaleVolumeColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolwComm() As Decimal
            Get
                ' SaleVolwComm, SaleComm, SaleAgencyComm, SaleLendingComm and SaleOverrideComm are
                ' each read and written on their own. Setting one has no effect on the others.
                Return CType(Me(Me.table_AgentAccountHst.SaleVolwCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleVolwCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleAgencyComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleAgencyCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleAgencyCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleLendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleLendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleLendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleOverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleOverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleOverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseComm() As Decimal
            Get
                ' BaseComm and BaseCommGST are separate cells. Changing BaseComm does not
                ' recalculate BaseCommGST, so both must be set together when both change.
                Return CType(Me(Me.table_AgentAccountHst.BaseCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BaseCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BaseCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BaseCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                ' OverrideComm and OverrideCommGST follow the same pairing as BaseComm and
                ' BaseCommGST. Each must be written explicitly.
                Return CType(Me(Me.table_AgentAccountHst.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.OverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.OverrideCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.OverrideCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingComm() As Decimal
            Get
                ' LendingComm and LendingCommGST are likewise independent stored values with no
                ' derivation between them.
                Return CType(Me(Me.table_AgentAccountHst.LendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.LendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.LendingCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.LendingCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommEarn() As Decimal
            Get
                ' TotalCommEarn is a stored column, not a sum. It is not computed here from
                ' BaseComm, OverrideComm or LendingComm, so whoever fills the row must keep it
                ' consistent. Example: setting BaseComm from 100 to 120 leaves TotalCommEarn
                ' unchanged.
                Return CType(Me(Me.table_AgentAccountHst.TotalCommEarnColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.TotalCommEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommGST() As Decimal
            Get
                ' CommGST is another stored amount that is read and written as is, with no link
                ' enforced to the other GST columns.
                Return CType(Me(Me.table_AgentAccountHst.CommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommPaid() As Decimal
            Get
                ' CommPaid and CommPaidGST are stored separately from the earned amounts. No check
                ' here stops CommPaid from exceeding TotalCommEarn.
                Return CType(Me(Me.table_AgentAccountHst.CommPaidColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CommPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommPaidGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.CommPaidGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CommPaidGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFOverrideComm() As Decimal
            Get
                ' The BF columns, from BFOverrideComm through BFCummPaidGST, are further Decimal
                ' cells with the same unguarded access. Their values are kept only as stored,
                ' without reference to the current-period columns.
                Return CType(Me(Me.table_AgentAccountHst.BFOverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFOverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFLendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFLendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFLendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFBaseComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFBaseCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFBaseCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummEarn() As Decimal
            Get
                ' BFCummEarn and BFCummPaid are not derived from any other column in this row.
                ' Each getter returns exactly what was last written.
                Return CType(Me(Me.table_AgentAccountHst.BFCummEarnColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCummEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummPaid() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFCummPaidColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCummPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummPaidGST() As Decimal
            Get
                ' BFCummPaidGST is the last of the BF amounts and uses the same unguarded Decimal
                ' cast as the others.
                Return CType(Me(Me.table_AgentAccountHst.BFCummPaidGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCummPaidGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy is a string with no validation in the setter. A MaxLength set on the
                ' column is enforced by DataRow, which throws ArgumentException for a longer
                ' string.
                Return CType(Me(Me.table_AgentAccountHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' KeyInDate is read like the other dates in this row, so an empty cell throws
                ' InvalidCastException from the cast.
                Return CType(Me(Me.table_AgentAccountHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _AgentAccountHstDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This constructor mirrors the one for _AgentAccountHstRow but binds the row to an
        ''' _AgentAccountHstDetailDataTable. The base constructor has to run first for the same
        ''' reason.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table reference stored here is what every property of this row uses to
            ' find its columns. A builder from any other table type makes this cast throw.
            Me.table_AgentAccountHstDetail = CType(Me.Table,_AgentAccountHstDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property closeDate() As Date
            Get
                ' As in the account row, a DBNull closeDate throws InvalidCastException directly.
                ' No null guard wraps these reads.
                Return CType(Me(Me.table_AgentAccountHstDetail.closeDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.closeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                ' qAgentCode is stored on each detail row independently. The detail table has a
                ' column of the same name as the account table, but nothing here makes the two
                ' match.
                Return CType(Me(Me.table_AgentAccountHstDetail.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Among the properties shown here, qCommAssetClass is the one with no counterpart on
        ''' _AgentAccountHstRow. Its value is a plain string, read without a DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                ' Currency on a detail row is its own cell and is not checked against the currency
                ' of any account row.
                Return CType(Me(Me.table_AgentAccountHstDetail.CurrencyColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrevCloseDate() As Date
            Get
                ' PrevCloseDate on a detail row has the same lack of ordering checks against
                ' closeDate as on the account row.
                Return CType(Me(Me.table_AgentAccountHstDetail.PrevCloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.PrevCloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolume() As Decimal
            Get
                ' SaleVolume and the other Decimal columns of a detail row are stored values. They
                ' are not summed into, or taken from, the account row's columns of the same names.
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleVolumeColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolwComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleVolwCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleVolwCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleAgencyComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleAgencyCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleAgencyCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleLendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleLendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleLendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleOverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleOverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleOverrideCommColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BaseComm and BaseCommGST on a detail row are independent cells. Updating one leaves the
        ''' other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.BaseCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.BaseCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.BaseCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.BaseCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.OverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.OverrideCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.OverrideCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingComm() As Decimal
            Get
                ' LendingComm and LendingCommGST follow the same pattern, with no derivation
                ' between the amount and its GST column.
                Return CType(Me(Me.table_AgentAccountHstDetail.LendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.LendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.LendingCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.LendingCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommEarn() As Decimal
            Get
                ' TotalCommEarn on a detail row is stored, not computed, so it must be kept
                ' consistent with the row's component commission columns by whoever writes them.
                ' Example: writing 50 to OverrideComm does not change the value returned here.
                Return CType(Me(Me.table_AgentAccountHstDetail.TotalCommEarnColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.TotalCommEarnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
