' Typed row classes of the DsProBndBo data set expose the columns of several tables as properties
' of fixed .NET types. Each row class keeps a reference to its owning typed table, which its
' constructor fetches once. Every property then reads or writes one column object of that table
' through the DataRow indexer. Several properties pair a getter that turns a failed cast into a
' StrongTypingException with Is…Null and Set…Null methods, so callers check the null state before
' reading. Option Strict Off permits implicit conversions, but the explicit CType calls still
' decide how each stored object is converted.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReverseRepoBondDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' MarketValueSC maps to MarketValueSCColumn of the row's table. Its getter has no Try
        ''' block. A DBNull cell therefore surfaces as a plain InvalidCastException from CType, not
        ''' as the StrongTypingException that Rate or Amount throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                ' CType goes through the Visual Basic conversion rules. A stored Decimal is
                ' returned as is, and another numeric object is converted to Decimal rather than
                ' failing outright.
                Return CType(Me(Me.tableReverseRepoBondData.MarketValueSCColumn),Decimal)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and moves an Unchanged row to Modified. This setter therefore feeds the
                ' change tracking that AcceptChanges or a data adapter update later relies on.
                Me(Me.tableReverseRepoBondData.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the UnitFaceValue cell holds DBNull. Checking this before reading the
        ''' column's value avoids an exception from a typed getter over an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoBondData.UnitFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitFaceValueNull()
            ' Convert.DBNull is DBNull.Value, so IsUnitFaceValueNull returns True afterwards. The
            ' write goes through the same indexer, events and change tracking as an ordinary
            ' setter.
            Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests sendFreezeUnitColumn for DBNull in the same way. The lowercase s in the method
        ''' name comes straight from the column property it reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssendFreezeUnitNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoBondData.sendFreezeUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsendFreezeUnitNull()
            ' If the column does not allow DBNull, the DataRow rejects this assignment with an
            ' exception, and the cell keeps its old value.
            Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReverseRepoRDListingDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table with its concrete type, set once in the constructor. Every
        ''' accessor below takes its DataColumn objects from this field, so lookups go by column
        ''' object rather than by string name.
        ''' </summary>
        Private tableReverseRepoRDListingData As ReverseRepoRDListingDataDataTable
        
        ''' <summary>
        ''' Friend scope keeps callers outside the assembly from building rows directly. The
        ''' DataRowBuilder comes from the DataTable machinery when a row is created, so a row of
        ''' this type always belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it attaches the row to its table.
            ' Me.Table is not meaningful until it has returned.
            MyBase.New(rb)
            ' The cast succeeds only when the builder came from a
            ' ReverseRepoRDListingDataDataTable. A row built for any other table type would make
            ' this line throw InvalidCastException.
            Me.tableReverseRepoRDListingData = CType(Me.Table,ReverseRepoRDListingDataDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter casts straight to String with no Try block. A DBNull qEventTrxID therefore
        ''' throws InvalidCastException, and callers can guard with the inherited IsNull on
        ''' qEventTrxIDColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode follows the same unguarded pattern as qEventTrxID. The text comes back exactly
        ''' as stored, with no trimming or case change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettCurrency is returned as stored. Like the two properties above, it has no DBNull
        ''' guard in its getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.SettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate is a Double view of RateColumn. Example: with DBNull in the cell, IsRateNull
        ''' returns True, and reading Rate throws a StrongTypingException whose InnerException is
        ''' the InvalidCastException. After Rate = 2.5, IsRateNull returns False and the getter
        ''' returns 2.5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoRDListingData.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' Rethrowing as StrongTypingException names the column and table in the
                    ' message. The original cast error stays reachable as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'ReverseRepoRDListingData' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double is boxed and handed to the indexer, which converts it to the column's
                ' declared type. A value the column cannot hold raises the exception from the
                ' indexer, not from this property.
                Me(Me.tableReverseRepoRDListingData.RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount handles DBNull the same way as Rate. Assigning Nothing here stores 0 rather than
        ''' DBNull, because the value parameter is a Decimal, so SetAmountNull is the way to clear
        ''' the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoRDListingData.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'ReverseRepoRDListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityDate has no Try block, so a DBNull cell throws InvalidCastException. A stored
        ''' Date keeps whatever time part it was written with, since nothing here strips it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRateNull() As Boolean
            ' DataRow.IsNull compares the cell of RateColumn with DBNull. It reads the current
            ' version of the row.
            Return Me.IsNull(Me.tableReverseRepoRDListingData.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRateNull()
            ' Only this method can put DBNull into Rate through this class, because the Double
            ' setter cannot accept DBNull.
            Me(Me.tableReverseRepoRDListingData.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            ' Pair this check with the Amount getter. Reading Amount while this returns True
            ' throws StrongTypingException.
            Return Me.IsNull(Me.tableReverseRepoRDListingData.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            ' After this call IsAmountNull returns True until a Decimal is assigned to Amount
            ' again.
            Me(Me.tableReverseRepoRDListingData.AmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReverseRepoREListingDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning ReverseRepoREListingDataDataTable and is set once in the constructor.
        ''' The accessors below rely on it being non-Nothing, which holds for any row built through
        ''' the constructor.
        ''' </summary>
        Private tableReverseRepoREListingData As ReverseRepoREListingDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' As in the other row class, the cast throws InvalidCastException if the row's table
            ' is not the matching typed table.
            Me.tableReverseRepoREListingData = CType(Me.Table,ReverseRepoREListingDataDataTable)
        End Sub
        
        ''' <summary>
        ''' The column names match those of ReverseRepoRDListingDataRow. Each class still reads only
        ''' its own table's column objects, so a row of one table cannot be read through the other
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableReverseRepoREListingData.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableReverseRepoREListingData.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableReverseRepoREListingData.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.SettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate follows the same contract as in the other listing row. When IsRateNull is True,
        ''' reading throws StrongTypingException, and a Double stored with the setter clears the
        ''' null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount is guarded the same way. Check IsAmountNull before reading, because assigning
        ''' Nothing stores 0 instead of DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' MaturityDate is unguarded, so DBNull leads to an InvalidCastException from CType
                ' rather than a StrongTypingException.
                Return CType(Me(Me.tableReverseRepoREListingData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalCollateralValue is a Decimal column with a StrongTypingException on DBNull.
        ''' IsTotalCollateralValueNull and SetTotalCollateralValueNull below read and set its null
        ''' state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCollateralValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split into two literals joined by &. The joined text reads
                    ' like the other messages, so a search for the full sentence still matches.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCollateralValue' in table 'ReverseRepoREListingData'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalNetMarginValue follows the same guarded pattern as TotalCollateralValue. It is
        ''' likewise a Decimal, so the two can be combined without any loss of precision.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalNetMarginValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNetMarginValue' in table 'ReverseRepoREListingData' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike qEventTrxID and qCPCode, this String getter catches the cast failure and has an
        ''' IsqFacilityIDNull partner. A DBNull qFacilityID is therefore reported as a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFacilityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.qFacilityIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFacilityID' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.qFacilityIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NewMarketValue is a Double, while TotalCollateralValue and TotalNetMarginValue are
        ''' Decimal. Visual Basic turns mixed Decimal and Double arithmetic into Double, so
        ''' precision is lost unless the Double is converted to Decimal first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewMarketValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.NewMarketValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewMarketValue' in table 'ReverseRepoREListingData' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.NewMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Threshold is also a Double with the same DBNull guard. When IsThresholdNull is True,
        ''' reading throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.ThresholdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Threshold' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRateNull() As Boolean
            ' Returns True when RateColumn holds DBNull for this row. It leaves the value
            ' untouched and raises no events.
            Return Me.IsNull(Me.tableReverseRepoREListingData.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRateNull()
            ' Writing DBNull goes through the indexer, so it raises the column-change events and
            ' marks an Unchanged row as Modified.
            Me(Me.tableReverseRepoREListingData.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tableReverseRepoREListingData.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalCollateralValueNull() As Boolean
            ' A True result means the TotalCollateralValue getter would throw.
            Return Me.IsNull(Me.tableReverseRepoREListingData.TotalCollateralValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalCollateralValueNull()
            ' Clears TotalCollateralValue. The setter cannot do this, since it only takes a
            ' Decimal.
            Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNetMarginValueNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNetMarginValueNull()
            Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFacilityIDNull() As Boolean
            ' A True result means qFacilityID has no value, and reading it would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableReverseRepoREListingData.qFacilityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFacilityIDNull()
            Me(Me.tableReverseRepoREListingData.qFacilityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNewMarketValueNull() As Boolean
            ' Checks NewMarketValueColumn for DBNull. Check it before any arithmetic on
            ' NewMarketValue.
            Return Me.IsNull(Me.tableReverseRepoREListingData.NewMarketValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNewMarketValueNull()
            Me(Me.tableReverseRepoREListingData.NewMarketValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsThresholdNull() As Boolean
            ' Returns True when the Threshold cell is DBNull. Call it before comparing anything
            ' with Threshold.
            Return Me.IsNull(Me.tableReverseRepoREListingData.ThresholdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetThresholdNull()
            ' Like the other Set…Null methods, this fails if the column does not allow DBNull.
            Me(Me.tableReverseRepoREListingData.ThresholdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_RPTMSTTRNDetailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning sp_RPTMSTTRNDetailsDataTable. The constructor sets it, and every
        ''' accessor in this class uses it.
        ''' </summary>
        Private tablesp_RPTMSTTRNDetails As sp_RPTMSTTRNDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to the sp_RPTMSTTRNDetailsDataTable that built it. A builder
            ' from another table type would throw here.
            Me.tablesp_RPTMSTTRNDetails = CType(Me.Table,sp_RPTMSTTRNDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' qMasterID, qFundCode and qStockCode cast without a Try block. A DBNull in any of
                ' them throws InvalidCastException, and the inherited IsNull on the column can be
                ' checked first.
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvType() As String
            Get
                Try 
                    ' InvType is wrapped in Try, so a DBNull cell gives a StrongTypingException
                    ' that names InvType and the table.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvType' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondDesc() As String
            Get
                Try 
                    ' BondDesc is guarded the same way as InvType.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.BondDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondDesc' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.BondDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Islamic() As Integer
            Get
                ' Islamic is an unguarded Integer. DBNull throws InvalidCastException, and a
                ' stored value is converted by the Visual Basic rules for Integer.
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.IslamicColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.IslamicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetClass() As String
            Get
                Try 
                    ' AssetClass is a String with the StrongTypingException guard.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetClass' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDUnrealisedGnL() As Decimal
            Get
                Try 
                    ' This and the other MTD properties below are Decimal columns with the
                    ' StrongTypingException guard. Summing several of them keeps full Decimal
                    ' precision.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDUnrealisedGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDUnrealisedFxGnL() As Decimal
            Get
                Try 
                    ' MTDUnrealisedFxGnL reports DBNull in the same way as MTDUnrealisedGnL.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDUnrealisedFxGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDUnrealisedAmortAccre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The two literals join into the usual "is DBNull." ending of these messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDUnrealisedAmortAccre' in table 'sp_RPTMSTTRNDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDAccruedInterest() As Decimal
            Get
                Try 
                    ' Check MTDAccruedInterestColumn with the inherited IsNull before reading, so
                    ' the exception is not thrown.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDAccruedInterest' in table 'sp_RPTMSTTRNDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDECL() As Decimal
            Get
                Try 
                    ' MTDECL follows the same guarded Decimal pattern, and the setter stores the
                    ' Decimal through the indexer with normal change tracking.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDECL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
