' Extends the typed DataSet DsProCshFo with row classes and row-change event arguments for several
' of its tables. Each row class keeps a reference to its owning table and uses that table's
' DataColumn objects with the DataRow indexer to read, write and test values. A column is cleared
' by storing Convert.DBNull, and it is tested with DataRow.IsNull. BreachDTRow also exposes typed
' getters that turn a failed cast of DBNull into StrongTypingException, so callers should call the
' matching Is...Null method before reading. The event argument classes pair one row with the
' DataRowAction applied to it and expose both as read-only values.
Namespace RS_GarleNo
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetPlacementandProposeDealRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reports whether SettCurrency holds DBNull by passing the table's column object to
        ''' DataRow.IsNull. IsNull reads the row's default version, so between BeginEdit and EndEdit
        ''' it sees the proposed value rather than the stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettCurrencyNull() As Boolean
            ' A deleted row has no current version, so on such a row this check throws
            ' DeletedRowInaccessibleException instead of returning False.
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.SettCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears SettCurrency by storing Convert.DBNull, which is the DBNull.Value singleton,
        ''' through the DataRow indexer. The write raises the table's ColumnChanging and
        ''' ColumnChanged events and moves an Unchanged row to Modified, so GetChanges and
        ''' RejectChanges both see it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettCurrencyNull()
            ' If the column disallows DBNull, the framework rejects this value with
            ' NoNullAllowedException instead of storing it.
            Me(Me.tablesp_GetPlacementandProposeDeal.SettCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row just created with NewRow starts with each column's DefaultValue, which is DBNull
        ''' unless the column was given another default, so a fresh row reports True here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTradeDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.TradeDateColumn)
        End Function
        
        ''' <summary>
        ''' The clear goes through the indexer. Inside BeginEdit the DBNull is only a proposed value
        ''' until EndEdit, and CancelEdit brings the earlier TradeDate back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTradeDateNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.TradeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. A stored value that merely looks empty, such as a zero or
        ''' an empty string, counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValueDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.ValueDateColumn)
        End Function
        
        ''' <summary>
        ''' After this call, RejectChanges on the row restores the ValueDate it held at the last
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValueDateNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.ValueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Uses the same default-version test as the other checks, so it follows proposed values
        ''' while the row is being edited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPayDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.PayDateColumn)
        End Function
        
        ''' <summary>
        ''' Indexes by the DataColumn object rather than by name, so the write does not depend on
        ''' the column's name text. It fails with an exception if that column does not belong to
        ''' this row's table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPayDateNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.PayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests MaturityDate without reading it. This avoids any conversion of DBNull that a typed
        ''' read of the column would attempt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.MaturityDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in MaturityDate. Handlers on ColumnChanging receive DBNull as the proposed
        ''' value and can still change it before it is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaturityDateNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for qCshType, built on the same IsNull call as the other checks in this row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCshTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qCshTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qCshType. Calling it on a row that already holds DBNull still goes through the
        ''' indexer and its column events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCshTypeNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.qCshTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when qCPCode holds DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.qCPCodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into qCPCode. A detached row just accepts the value, while a row in a
        ''' table is marked Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers branch on a missing SourceBankAccNo before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceBankAccNoNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.SourceBankAccNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears SourceBankAccNo through the indexer, with the same event and row-state effects as
        ''' the other Set...Null methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceBankAccNoNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.SourceBankAccNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ExchgRateSF. Check it before using the value in any arithmetic, because
        ''' DBNull cannot take part in a calculation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExchgRateSFNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.ExchgRateSFColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than a zero, so a cleared rate stays distinct from a rate of 0 in
        ''' IsExchgRateSFNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchgRateSFNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.ExchgRateSFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when CustodianCode holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCustodianCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.CustodianCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears CustodianCode. It throws NoNullAllowedException if the column forbids nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCustodianCodeNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.CustodianCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Uploaded. DBNull here is a third state beside any stored True or False
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUploadedNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.UploadedColumn)
        End Function
        
        ''' <summary>
        ''' Puts Uploaded back into its DBNull state, which is separate from any stored flag value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUploadedNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.UploadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for RolloverFlag, read from the default version like the other checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRolloverFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.RolloverFlagColumn)
        End Function
        
        ''' <summary>
        ''' Clears RolloverFlag through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRolloverFlagNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.RolloverFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Tenor holds DBNull. A stored 0 is reported as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenorNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.TenorColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into Tenor, which then reads as null in IsTenorNull until a new value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenorNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.TenorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for FIDealer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIDealerNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.FIDealerColumn)
        End Function
        
        ''' <summary>
        ''' Clears FIDealer. RejectChanges or CancelEdit can undo this like any other column write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIDealerNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.FIDealerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for InterestRM. Test it before using the value in a calculation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInterestRMNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.InterestRMColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in InterestRM rather than zero, so a missing figure stays distinct from a
        ''' zero figure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInterestRMNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.InterestRMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Remarks holds DBNull. An empty string stored in the column is reported as not
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.RemarksColumn)
        End Function
        
        ''' <summary>
        ''' Clears Remarks to DBNull, which differs from an empty string for IsRemarksNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for FoCshAccruedValuation, using the same column-object lookup as every other
        ''' check in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFoCshAccruedValuationNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetPlacementandProposeDeal.FoCshAccruedValuationColumn)
        End Function
        
        ''' <summary>
        ''' Clears FoCshAccruedValuation. The write raises the column events and marks a
        ''' table-attached Unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFoCshAccruedValuationNull()
            Me(Me.tablesp_GetPlacementandProposeDeal.FoCshAccruedValuationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BreachDTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, cast once in the constructor. Every accessor below
        ''' reaches its DataColumn objects through it without casting Me.Table again.
        ''' </summary>
        Private tableBreachDT As BreachDTDataTable
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor; the DataTable supplies one when it creates a
        ''' row, for example in NewRow. Outside code therefore gets BreachDTRow instances from the
        ''' table rather than with New, and Friend keeps the constructor within this assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is only set by MyBase.New, so this cast must follow the base call. It
            ' throws InvalidCastException if the builder belongs to a table of another type.
            Me.tableBreachDT = CType(Me.Table,BreachDTDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter converts the stored object with CType. DBNull cannot convert to String, so
        ''' the resulting InvalidCastException is caught and rethrown as StrongTypingException, with
        ''' the original kept as InnerException. Call IsqFundCodeNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter raises the column events and can trigger the table's constraint
                ' checks, so a rejected value surfaces here as an exception from the framework.
                Me(Me.tableBreachDT.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as qFundCode: a value that can convert is returned as a String, and
        ''' DBNull ends in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: while AvailableLimit holds DBNull, IsAvailableLimitNull returns True and this
        ''' getter throws StrongTypingException. After AvailableLimit = 1500.0, the check returns
        ''' False and the getter returns 1500.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvailableLimit() As Double
            Get
                Try 
                    ' CType uses VB conversion, so a stored value of another numeric type is
                    ' widened or narrowed to Double instead of being rejected. Only values with no
                    ' conversion, such as DBNull, reach the catch.
                    Return CType(Me(Me.tableBreachDT.AvailableLimitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailableLimit' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Double cannot be Nothing, so assigning Nothing to this property stores 0.0,
                ' not DBNull. Use SetAvailableLimitNull to clear the column.
                Me(Me.tableBreachDT.AvailableLimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads Total with the same conversion and DBNull handling as AvailableLimit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with AvailableLimit, assigning Nothing stores 0.0. Only SetTotalNull puts
                ' DBNull back.
                Me(Me.tableBreachDT.TotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read of qEventTrxID. The value is returned exactly as stored, with no trimming or
        ''' checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qEventTrxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventTrxID' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read. VB conversion also accepts stored values it can convert to Boolean, while
        ''' DBNull ends in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Boolean cannot be Nothing, so assigning Nothing stores False. Use
                ' SetApprovedNull to store DBNull instead.
                Me(Me.tableBreachDT.ApprovedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads Notes as a String. Test IsNotesNull first, because DBNull makes this getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.NotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read of LimitType, with the same DBNull-to-StrongTypingException rule as the
        ''' other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.LimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitType' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.LimitTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read of Updated. The getter cannot tell a missing value apart except by
        ''' throwing, so call IsUpdatedNull when DBNull is possible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.UpdatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores False here, because a Boolean cannot be Nothing.
                Me(Me.tableBreachDT.UpdatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read of Breach, following the same pattern as Approved and Updated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Breach() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.BreachColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Breach' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.BreachColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The safe-read partner for qFundCode: True means the getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Clears qFundCode. Afterwards IsqFundCodeNull returns True and the qFundCode getter
            ' throws until a new value is set.
            Me(Me.tableBreachDT.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.qStockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tableBreachDT.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when reading AvailableLimit would fail on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvailableLimitNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.AvailableLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvailableLimitNull()
            ' The only way through this class to store DBNull in AvailableLimit, since the Double
            ' setter maps Nothing to 0.0.
            Me(Me.tableBreachDT.AvailableLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNull()
            ' The only way through this class to store DBNull in Total, since the property setter
            ' maps Nothing to 0.0.
            Me(Me.tableBreachDT.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqEventTrxIDNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.qEventTrxIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqEventTrxIDNull()
            Me(Me.tableBreachDT.qEventTrxIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Approved. Use it to tell DBNull apart from a stored False, which the
        ''' getter alone cannot report.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApprovedNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.ApprovedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApprovedNull()
            ' Clears Approved to DBNull, giving a state that the Boolean setter cannot produce.
            Me(Me.tableBreachDT.ApprovedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableBreachDT.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for LimitType, run before reading the string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimitTypeNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.LimitTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimitTypeNull()
            Me(Me.tableBreachDT.LimitTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Updated, the safe check before the Boolean getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpdatedNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.UpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpdatedNull()
            ' Stores DBNull in Updated. Afterwards reading Updated throws StrongTypingException.
            Me(Me.tableBreachDT.UpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBreachNull() As Boolean
            ' Null test for Breach, run before the Boolean getter so DBNull does not throw.
            Return Me.IsNull(Me.tableBreachDT.BreachColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBreachNull()
            ' Clears Breach to DBNull, a state the Boolean setter cannot produce because Nothing
            ' becomes False.
            Me(Me.tableBreachDT.BreachColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenCashProjectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the event refers to. It is set only in the constructor, so handlers always see the
        ''' row the event was built with.
        ''' </summary>
        Private eventRow As sp_GenCashProjectionRow
        
        ''' <summary>
        ''' Action taken on the row, such as Add, Change, Delete, Commit or Rollback from
        ''' DataRowAction. It is fixed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checks. A Nothing row is kept and later returned by Row as
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenCashProjectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row itself, not a copy, so a handler that changes it changes the row
        ''' in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenCashProjectionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler branch on the kind of change, for example ignoring Commit while reacting
        ''' to Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenCashProjectionSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row carried by the event. It is assigned only by the constructor below.
        ''' </summary>
        Private eventRow As sp_GenCashProjectionSummaryRow
        
        ''' <summary>
        ''' DataRowAction recorded for the row, fixed for the life of the event object.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action without validation. Both are then only readable through the
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenCashProjectionSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row instance that was passed in, so edits made through it affect its
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenCashProjectionSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the stored DataRowAction so handlers can filter by kind of change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class sp_RptRCCashFlowDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores the row and action on the instance without validation. A Nothing row is kept as
        ''' is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RptRCCashFlowDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class
End Namespace
