' Gives typed, per-column access to the rows of several result tables held in one DataSet. Each
' row class casts its owning table once, when the row is built from a DataRowBuilder, and then
' reads and writes its own cells through the DataRow indexer using that table's column objects.
' Getters convert the stored object to the column's CLR type, and most of them turn the
' InvalidCastException raised by a DBNull cell into a StrongTypingException that names the column
' and table. Paired IsXNull and SetXNull methods test for and store DBNull, so callers should test
' a nullable column before reading its typed property.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class spEODUpdateReInvUnitRow
        Inherits DataRow
        
        ''' <summary>
        ''' Stores DBNull rather than an empty value, so a null test on the Status column reports
        ''' True afterwards; if that column disallows nulls, the assignment is rejected with a
        ''' NoNullAllowedException instead of changing the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusNull()
            ' System.Convert.DBNull is the same singleton as DBNull.Value, so any IsNull check or
            ' comparison against DBNull.Value sees this assignment.
            Me(Me.tablespEODUpdateReInvUnit.StatusColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the dtPayDate cell holds DBNull; make this check before reading a typed
        ''' dtPayDate value, because converting DBNull to a date fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtPayDateNull() As Boolean
            ' Passing the DataColumn object instead of a column name avoids a name lookup on each
            ' call and ties the test to this row's own table.
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dtPayDateColumn)
        End Function
        
        ''' <summary>
        ''' Clearing a cell is an ordinary edit: on an attached Unchanged row it moves RowState to
        ''' Modified, and RejectChanges restores the earlier value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtPayDateNull()
            Me(Me.tablespEODUpdateReInvUnit.dtPayDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull with a column reads the row's default version, so inside an open BeginEdit it
        ''' reflects the proposed value rather than the last committed one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEntitlementDateNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.EntitlementDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEntitlementDateNull()
            ' Writing through the DataRow indexer means the table's ColumnChanging and
            ' ColumnChanged handlers run before and after the DBNull lands.
            Me(Me.tablespEODUpdateReInvUnit.EntitlementDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetdTotDENull this returns True, and it stays True until a value is
        ''' assigned to dTotDE or RejectChanges restores an earlier one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdTotDENull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dTotDEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdTotDENull()
            Me(Me.tablespEODUpdateReInvUnit.dTotDEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdTotTaxableIncNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dTotTaxableIncColumn)
        End Function
        
        ''' <summary>
        ''' Only the dTotTaxableInc cell is cleared; the other total columns on the same row keep
        ''' whatever values they hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdTotTaxableIncNull()
            Me(Me.tablespEODUpdateReInvUnit.dTotTaxableIncColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdTotLocTaxNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dTotLocTaxColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdTotLocTaxNull()
            Me(Me.tablespEODUpdateReInvUnit.dTotLocTaxColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each null test is independent: a row can have dTotForTax empty while other totals hold
        ''' values, so each column must be checked on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdTotForTaxNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dTotForTaxColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdTotForTaxNull()
            Me(Me.tablespEODUpdateReInvUnit.dTotForTaxColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdTotNonAllowExpNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dTotNonAllowExpColumn)
        End Function
        
        ''' <summary>
        ''' Same clearing pattern as the other setters; an exception from column validation leaves
        ''' the cell unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdTotNonAllowExpNull()
            Me(Me.tablespEODUpdateReInvUnit.dTotNonAllowExpColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdTotNonTaxableIncNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dTotNonTaxableIncColumn)
        End Function
        
        ''' <summary>
        ''' After this call the cell compares equal to DBNull.Value, not to zero or Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdTotNonTaxableIncNull()
            Me(Me.tablespEODUpdateReInvUnit.dTotNonTaxableIncColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the dDistWTHTaxRate cell only; a stored rate of zero is a value, not DBNull, so it
        ''' makes this return False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdDistWTHTaxRateNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dDistWTHTaxRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdDistWTHTaxRateNull()
            Me(Me.tablespEODUpdateReInvUnit.dDistWTHTaxRateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull; a zero held in dWTHUnit makes it return False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdWTHUnitNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.dWTHUnitColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdWTHUnitNull()
            Me(Me.tablespEODUpdateReInvUnit.dWTHUnitColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty string in Remarks is not DBNull, so a blank remark makes this return False;
        ''' only a DBNull cell makes it True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.RemarksColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            Me(Me.tablespEODUpdateReInvUnit.RemarksColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Msg is tested the same way as the other columns; a zero-length message still counts as a
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tablespEODUpdateReInvUnit.MsgColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit this DBNull is held as a proposed value until EndEdit, and CancelEdit
        ''' discards it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgNull()
            Me(Me.tablespEODUpdateReInvUnit.MsgColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spResetIncomeDistributionRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed view of the owning table, set once by the constructor and kept for the row's
        ''' lifetime.
        ''' </summary>
        Private tablespResetIncomeDistribution As spResetIncomeDistributionDataTable
        
        ''' <summary>
        ''' Friend scope keeps construction inside this assembly; the DataRowBuilder argument ties
        ''' the new row to the table that requested it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available only after the base constructor runs, so the cast must follow
            ' MyBase.New; it throws InvalidCastException if the builder belongs to a table of
            ' another type.
            Me.tablespResetIncomeDistribution = CType(Me.Table,spResetIncomeDistributionDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spIncomeDistAccUnitsDetailsRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table through which every accessor of this row finds its column objects.
        ''' </summary>
        Private tablespIncomeDistAccUnitsDetails As spIncomeDistAccUnitsDetailsDataTable
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute makes the debugger step over this member when only
        ''' user code is being debugged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caching the cast here lets every property and null test below reach its column
            ' without recasting Me.Table each time.
            Me.tablespIncomeDistAccUnitsDetails = CType(Me.Table,spIncomeDistAccUnitsDetailsDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns the qFundCode text; a DBNull cell makes the conversion throw, which the getter
        ''' reports as a StrongTypingException, so call IsqFundCodeNull first when the column may be
        ''' empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' conversion detail survives while the message names the column and table.
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'spIncomeDistAccUnitsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes straight through the indexer with no checks of its own; null
                ' and length rules come from the DataColumn's settings.
                Me(Me.tablespIncomeDistAccUnitsDetails.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefixMap() As String
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.FundPrefixMapColumn),String)
                Catch e As InvalidCastException
                    ' The message is split only to wrap the line; the concatenation yields the
                    ' same wording as the other getters, ending in "DBNull.".
                    Throw New StrongTypingException("The value for column 'FundPrefixMap' in table 'spIncomeDistAccUnitsDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespIncomeDistAccUnitsDetails.FundPrefixMapColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'spIncomeDistAccUnitsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespIncomeDistAccUnitsDetails.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns AgentCode as text; test IsAgentCodeNull first when the column may be empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.AgentCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AgentCode' in table 'spIncomeDistAccUnitsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespIncomeDistAccUnitsDetails.AgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DistMethod text is returned as stored; this class does not interpret or validate it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.DistMethodColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DistMethod' in table 'spIncomeDistAccUnitsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespIncomeDistAccUnitsDetails.DistMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a row loaded with Units = 12.5 returns 12.5D here; after SetUnitsNull the same
        ''' getter throws StrongTypingException while IsUnitsNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.UnitsColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Units' in table 'spIncomeDistAccUnitsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal boxes it into the row; the column's DataType decides how it
                ' is stored.
                Me(Me.tablespIncomeDistAccUnitsDetails.UnitsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cost follows the same pattern as Units: a Decimal on success, a StrongTypingException
        ''' for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.CostColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cost' in table 'spIncomeDistAccUnitsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespIncomeDistAccUnitsDetails.CostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName is read as text; an empty string is returned as is, and only DBNull raises the
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.FundNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundName' in table 'spIncomeDistAccUnitsDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespIncomeDistAccUnitsDetails.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The flag comes back as a Short with no interpretation here; a DBNull cell again becomes
        ''' a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistWTHTaxFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespIncomeDistAccUnitsDetails.DistWTHTaxFlagColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DistWTHTaxFlag' in table 'spIncomeDistAccUnitsDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespIncomeDistAccUnitsDetails.DistWTHTaxFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with the qFundCode property: read the property only when this returns False, or be
        ''' ready for StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.qFundCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablespIncomeDistAccUnitsDetails.qFundCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests FundPrefixMap for DBNull; a blank string in that column still counts as a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundPrefixMapNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.FundPrefixMapColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundPrefixMapNull()
            Me(Me.tablespIncomeDistAccUnitsDetails.FundPrefixMapColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.qStockCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tablespIncomeDistAccUnitsDetails.qStockCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the AgentCode getter, which throws on a DBNull cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentCodeNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.AgentCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentCodeNull()
            Me(Me.tablespIncomeDistAccUnitsDetails.AgentCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistMethodNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.DistMethodColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistMethodNull()
            Me(Me.tablespIncomeDistAccUnitsDetails.DistMethodColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: for a row whose Units cell is DBNull this returns True and reading Units would
        ''' throw; after assigning Units = 0D it returns False, because zero is a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.UnitsColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsNull()
            Me(Me.tablespIncomeDistAccUnitsDetails.UnitsColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.CostColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostNull()
            ' After this call the Cost getter throws until a Decimal is assigned again.
            Me(Me.tablespIncomeDistAccUnitsDetails.CostColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.FundNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablespIncomeDistAccUnitsDetails.FundNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistWTHTaxFlagNull() As Boolean
            Return Me.IsNull(Me.tablespIncomeDistAccUnitsDetails.DistWTHTaxFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistWTHTaxFlagNull()
            ' Clears the flag cell; the DistWTHTaxFlag getter then throws StrongTypingException
            ' until a Short is stored again.
            Me(Me.tablespIncomeDistAccUnitsDetails.DistWTHTaxFlagColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pGetCrCnSumbyValueDateRow
        Inherits DataRow
        
        ''' <summary>
        ''' Builds the row for its table and caches that table in typed form for the accessors
        ''' below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor of this row finds its columns through this cached table, so the cast
            ' must finish before any property is read.
            Me.tablepGetCrCnSumbyValueDate = CType(Me.Table,pGetCrCnSumbyValueDateDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no catch, so a DBNull ValueDate reaches the caller as a plain
        ''' InvalidCastException rather than the StrongTypingException the guarded getters raise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepGetCrCnSumbyValueDate.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetCrCnSumbyValueDate.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded pattern as ValueDate: an empty qStockCode surfaces as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepGetCrCnSumbyValueDate.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCrCnSumbyValueDate.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter: a DBNull AltUTFCode becomes a StrongTypingException naming
        ''' pGetCrCnSumbyValueDate, with the cast error as inner exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AltUTFCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.AltUTFCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AltUTFCode' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCrCnSumbyValueDate.AltUTFCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description is returned as stored text; only DBNull triggers the exception path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.DescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Description' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCrCnSumbyValueDate.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitsCreated, UnitsReinvest and UnitsRedeem are read independently; nothing here
        ''' combines them or checks them against each other, so any totals are the caller's to
        ''' compute.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.UnitsCreatedColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitsCreated' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCrCnSumbyValueDate.UnitsCreatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the UnitsReinvest cell as Decimal, or throws StrongTypingException when it holds
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReinvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.UnitsReinvestColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitsReinvest' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetCrCnSumbyValueDate.UnitsReinvestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a row holding UnitsRedeem = 100 returns 100D; a DBNull cell throws
        ''' StrongTypingException naming the column and table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetCrCnSumbyValueDate.UnitsRedeemColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitsRedeem' in table 'pGetCrCnSumbyValueDate' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the Decimal through the indexer, so the table's column-change events run
                ' and the row's state is updated like any other edit.
                Me(Me.tablepGetCrCnSumbyValueDate.UnitsRedeemColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
