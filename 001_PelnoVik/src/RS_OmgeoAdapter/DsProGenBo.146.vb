' Gives typed, column-by-column access to the rows of three tables in the DsProGenBo data set:
' sp_ClientViewTrans, aaServiceView and LorvoVexPositionTrn. Each row class holds a reference to
' its owning typed table. Each accessor passes one of that table's DataColumn objects to the
' DataRow indexer, converting the boxed cell with CType when reading. Some columns have
' IsXNull/SetXNull pairs so a caller can test or clear a cell without the cast. Guarded getters
' turn the cast failure on DBNull into a StrongTypingException naming the column and table, while
' unguarded ones let the raw InvalidCastException through. The constructors shown take their table
' from the DataRowBuilder via Me.Table, so a row is bound to its table before any accessor runs.
Namespace RS_OmgeoAdapter

    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet

        Partial Public Class sp_ClientViewTransRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Unguarded getter: CType of a DBNull cell to String raises InvalidCastException
            ''' directly, not the StrongTypingException the guarded getters further down produce, so
            ''' callers that may meet an empty ParcelID must test the cell first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.ParcelIDColumn), String)
                End Get
                Set(value As String)
                    ' Writing through the DataRow indexer checks the value against the column's
                    ' data type, raises the table's column-changing and column-changed events, and
                    ' moves an Unchanged row to Modified.
                    Me(Me.tablesp_ClientViewTrans.ParcelIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same unguarded read as ParcelID. A DBNull SettleID fails on the cast, so test
            ''' DataRow.IsNull on SettleIDColumn before reading when the source can leave it empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.SettleIDColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tablesp_ClientViewTrans.SettleIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Plain string round trip: a value written here is read back unchanged by the getter,
            ''' and only a DBNull cell makes the read fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qEvtDeclareIDColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tablesp_ClientViewTrans.qEvtDeclareIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reads and writes qTrnCode through the same column object, so the getter sees exactly
            ''' what the setter or a table fill last stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.qTrnCodeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tablesp_ClientViewTrans.qTrnCodeColumn) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property OriCode() As String
                Get
                    ' The Try/Catch exists because CType throws InvalidCastException on DBNull.
                    ' Catching it lets the getter rethrow a StrongTypingException that names the
                    ' column and table and keeps the original as the inner exception.
                    Try
                        Return CType(Me(Me.tablesp_ClientViewTrans.OriCodeColumn), String)
                    Catch ex As Global.System.InvalidCastException
                        ' The message claims DBNull because an InvalidCastException is what CType
                        ' raises for a DBNull cell.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OriCode' in table 'sp_ClientViewTrans' is DBNull.", ex)
                    End Try
                End Get
                Set(value As String)
                    ' The setter has no null handling of its own. To mark the cell empty, use
                    ' SetOriCodeNull, which stores DBNull explicitly.
                    Me(Me.tablesp_ClientViewTrans.OriCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Guarded like OriCode. Check IsFundNameNull before reading, since a DBNull cell turns
            ''' into a StrongTypingException rather than an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FundName() As String
                Get
                    Try
                        Return CType(Me(Me.tablesp_ClientViewTrans.FundNameColumn), String)
                    Catch ex As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_ClientViewTrans' is DBNull.", ex)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tablesp_ClientViewTrans.FundNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Guarded getter: a missing description reaches the caller as StrongTypingException
            ''' with the InvalidCastException inside, never as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TrnDesc() As String
                Get
                    Try
                        Return CType(Me(Me.tablesp_ClientViewTrans.TrnDescColumn), String)
                    Catch ex As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDesc' in table 'sp_ClientViewTrans' is DBNull.", ex)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tablesp_ClientViewTrans.TrnDescColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Double is a value type, so a DBNull cell cannot be returned and CType throws
            ''' InvalidCastException. A stored 0.05 reads back as 0.05.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property UPFrCharRate1() As Double
                Get
                    Return CType(Me(Me.tablesp_ClientViewTrans.UPFrCharRate1Column), Double)
                End Get
                Set(value As Double)
                    ' The Double is boxed and handed to the indexer, which converts it to the
                    ' column's DataType before storing it.
                    Me(Me.tablesp_ClientViewTrans.UPFrCharRate1Column) = value
                End Set
            End Property

            ''' <summary>
            ''' Guarded getter with the same StrongTypingException wrapping as FundName and TrnDesc.
            ''' Pair it with IsStockNameNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property StockName() As String
                Get
                    Try
                        Return CType(Me(Me.tablesp_ClientViewTrans.StockNameColumn), String)
                    Catch ex As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_ClientViewTrans' is DBNull.", ex)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tablesp_ClientViewTrans.StockNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Tests the CumUnits cell with DataRow.IsNull on the column object, so it answers True
            ''' for DBNull without attempting the cast that a typed read would make.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsCumUnitsNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.CumUnitsColumn)
            End Function

            ''' <summary>
            ''' Stores Convert.DBNull, which is DBNull.Value. Afterwards IsCumUnitsNull returns True
            ''' until another value is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetCumUnitsNull()
                Me(Me.tablesp_ClientViewTrans.CumUnitsColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Lets a caller branch on an empty PaymentRef before any typed read, avoiding the cast
            ''' exception entirely.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsPaymentRefNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.PaymentRefColumn)
            End Function

            ''' <summary>
            ''' Clears PaymentRef by writing DBNull through the indexer, so the change raises the
            ''' same column events and row-state change as any other write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetPaymentRefNull()
                Me(Me.tablesp_ClientViewTrans.PaymentRefColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' True only while the AgentCode cell holds DBNull. Any stored string, including an
            ''' empty one, gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsAgentCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.AgentCodeColumn)
            End Function

            ''' <summary>
            ''' Sets AgentCode to DBNull so IsAgentCodeNull reports True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetAgentCodeNull()
                Me(Me.tablesp_ClientViewTrans.AgentCodeColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Pairs with the guarded OriCode getter. After SetOriCodeNull this returns True and
            ''' reading OriCode throws StrongTypingException. After OriCode = "A1" it returns False
            ''' and the getter returns "A1".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsOriCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.OriCodeColumn)
            End Function

            ''' <summary>
            ''' Writes DBNull rather than Nothing, which is the value IsOriCodeNull tests for.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetOriCodeNull()
                Me(Me.tablesp_ClientViewTrans.OriCodeColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Call before reading FundName: a True result means the getter would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.FundNameColumn)
            End Function

            ''' <summary>
            ''' Empties FundName. A later FundName read then throws StrongTypingException until a
            ''' string is stored again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetFundNameNull()
                Me(Me.tablesp_ClientViewTrans.FundNameColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Guards the TrnDesc getter. Testing here is cheaper than catching the
            ''' StrongTypingException it would otherwise raise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsTrnDescNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.TrnDescColumn)
            End Function

            ''' <summary>
            ''' Stores DBNull in TrnDesc, flipping IsTrnDescNull to True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetTrnDescNull()
                Me(Me.tablesp_ClientViewTrans.TrnDescColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Returns True for a DBNull StockName, the one case in which the StockName getter
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewTrans.StockNameColumn)
            End Function

            ''' <summary>
            ''' Resets StockName to DBNull through the indexer, raising the usual column-changed
            ''' events on an attached row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
            ''' Typed table this row belongs to, cached once by the constructor so each accessor
            ''' reaches its DataColumn properties without recasting Me.Table.
            ''' </summary>
            Private tableaaServiceView As aaServiceViewDataTable

            ''' <summary>
            ''' Friend constructor taking the DataRowBuilder that the owning DataTable supplies when
            ''' it creates a row, for example through NewRow, rather than being called with a table
            ''' directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New binds the row to the builder's table, which is what makes Me.Table
                ' readable on the next line.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not an
                ' aaServiceViewDataTable, so this row class cannot be attached to another table
                ' type.
                Me.tableaaServiceView = CType(Me.Table, aaServiceViewDataTable)
            End Sub

            ''' <summary>
            ''' Integer is a value type, so a DBNull ServiceID throws InvalidCastException on read.
            ''' A stored 42 reads back as 42.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ServiceID() As Integer
                Get
                    Return CType(Me(Me.tableaaServiceView.ServiceIDColumn), Integer)
                End Get
                Set(value As Integer)
                    Me(Me.tableaaServiceView.ServiceIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Unguarded Date read: DBNull cannot become a Date, so CType throws
            ''' InvalidCastException instead of returning a default date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ServiceDate() As Date
                Get
                    Return CType(Me(Me.tableaaServiceView.ServiceDateColumn), Date)
                End Get
                Set(value As Date)
                    Me(Me.tableaaServiceView.ServiceDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String round trip through qFundCodeColumn. Only a DBNull cell makes the read fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableaaServiceView.qFundCodeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableaaServiceView.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same unguarded string pattern. A DBNull Caller surfaces as InvalidCastException from
            ''' CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property Caller() As String
                Get
                    Return CType(Me(Me.tableaaServiceView.CallerColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableaaServiceView.CallerColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Brackets escape Type, a reserved word in Visual Basic, so callers still write
            ''' row.Type while the column object is TypeColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property [Type]() As String
                Get
                    Return CType(Me(Me.tableaaServiceView.TypeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableaaServiceView.TypeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Boolean has no null state, so a DBNull ActionRequired cannot map to False and the
            ''' cast throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ActionRequired() As Boolean
                Get
                    Return CType(Me(Me.tableaaServiceView.ActionRequiredColumn), Boolean)
                End Get
                Set(value As Boolean)
                    Me(Me.tableaaServiceView.ActionRequiredColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Guarded read: the Try/Catch converts the DBNull cast failure into a
            ''' StrongTypingException naming Remarks and aaServiceView. Test IsRemarksNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property Remarks() As String
                Get
                    Try
                        Return CType(Me(Me.tableaaServiceView.RemarksColumn), String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'aaServiceView' is DBNull.", e)
                    End Try
                End Get
                Set(value As String)
                    ' Stores the string as given. Use SetRemarksNull to mark the remark empty.
                    Me(Me.tableaaServiceView.RemarksColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' True exactly when the Remarks getter would throw, so callers can fall back to a
            ''' default instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsRemarksNull() As Boolean
                Return Me.IsNull(Me.tableaaServiceView.RemarksColumn)
            End Function

            ''' <summary>
            ''' Writes Convert.DBNull into Remarks, so IsRemarksNull then returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetRemarksNull()
                Me(Me.tableaaServiceView.RemarksColumn) = Global.System.Convert.DBNull
            End Sub
        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexPositionTrnRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor called with the DataRowBuilder of the table creating the row. It
            ''' caches that table so every accessor below can reach its columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Cast of Me.Table to the typed table. Every property in this class depends on
                ' tableLorvoVexPositionTrn being set here.
                Me.tableLorvoVexPositionTrn = CType(Me.Table, LorvoVexPositionTrnDataTable)
            End Sub

            ''' <summary>
            ''' Unguarded string read. A DBNull qEventTrxID raises InvalidCastException from CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qEventTrxIDColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qEventTrxIDColumn) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qTrnCodeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qTrnCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the stored qProductType string exactly as written. No trimming or conversion
            ''' happens beyond CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qProductTypeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qProductTypeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Unlike aaServiceViewRow.Remarks, this getter has no Try/Catch, so a DBNull here
            ''' surfaces as InvalidCastException rather than StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.RemarksColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.RemarksColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' SettleID here is a separate column of a separate table from
            ''' sp_ClientViewTransRow.SettleID, even though the property names match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SettleIDColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.SettleIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same unguarded string pattern as SettleID, read and written through
            ''' SettleGroupColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SettleGroupColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.SettleGroupColumn) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qVoucherIDColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qVoucherIDColumn) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.MasterBuyIDColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.MasterBuyIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reads convert the boxed cell with CType to Short, so a value written as 3 reads back
            ''' as 3, and DBNull throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qTranMethodColumn), Short)
                End Get
                Set(value As Short)
                    ' The Short is boxed and passed to the indexer, which checks it against the
                    ' column's DataType before storing.
                    Me(Me.tableLorvoVexPositionTrn.qTranMethodColumn) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qFundCodeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String cell read and written through qCDSAccColumn with no null guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qCDSAccColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qCDSAccColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Date getter with no DBNull guard. An unset TradeDate throws InvalidCastException
            ''' rather than yielding Date.MinValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TradeDateColumn), Date)
                End Get
                Set(value As Date)
                    Me(Me.tableLorvoVexPositionTrn.TradeDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same Date pattern as TradeDate. Each of the date columns in this row is read and
            ''' written independently, and no ordering between them is enforced here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ValueDateColumn), Date)
                End Get
                Set(value As Date)
                    Me(Me.tableLorvoVexPositionTrn.ValueDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Unguarded Date read of PayDate. DBNull fails on the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.PayDateColumn), Date)
                End Get
                Set(value As Date)
                    Me(Me.tableLorvoVexPositionTrn.PayDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MaturityDate is stored as given. The setter does not compare it with TradeDate or
            ''' any other date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.MaturityDateColumn), Date)
                End Get
                Set(value As Date)
                    Me(Me.tableLorvoVexPositionTrn.MaturityDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Unguarded Date read and plain write through AccDateColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.AccDateColumn), Date)
                End Get
                Set(value As Date)
                    Me(Me.tableLorvoVexPositionTrn.AccDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Unguarded Date read of RevDate. An empty cell throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.RevDateColumn), Date)
                End Get
                Set(value As Date)
                    Me(Me.tableLorvoVexPositionTrn.RevDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String round trip for qAssetAccType, with no null guard on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qAssetAccTypeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qAssetAccTypeColumn) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qCPCodeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qCPCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Double cell: DBNull throws on read, and a stored 101.25 reads back as the same
            ''' Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TranPrice() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.TranPriceColumn), Double)
                End Get
                Set(value As Double)
                    Me(Me.tableLorvoVexPositionTrn.TranPriceColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same Double pattern as TranPrice, kept in its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.fTranRefPriceColumn), Double)
                End Get
                Set(value As Double)
                    Me(Me.tableLorvoVexPositionTrn.fTranRefPriceColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Double read with no null guard. The setter boxes the value for the indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSPriceColumn), Double)
                End Get
                Set(value As Double)
                    Me(Me.tableLorvoVexPositionTrn.WSPriceColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Double read and write through WSYTMColumn. An empty cell throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property WSYTM() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSYTMColumn), Double)
                End Get
                Set(value As Double)
                    Me(Me.tableLorvoVexPositionTrn.WSYTMColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal rather than Double, so a value such as 0.1 is held exactly and reads back
            ''' unchanged. DBNull still throws on the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property WSProfit() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSProfitColumn), Decimal)
                End Get
                Set(value As Decimal)
                    Me(Me.tableLorvoVexPositionTrn.WSProfitColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal cell like WSProfit. Writes and reads keep the exact decimal digits stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property WSSettledValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.WSSettledValueColumn), Decimal)
                End Get
                Set(value As Decimal)
                    Me(Me.tableLorvoVexPositionTrn.WSSettledValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String round trip for the settlement currency code, with no null guard on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.SettCurrencyColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.SettCurrencyColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Unguarded string read. A DBNull qBankAccNo throws InvalidCastException from CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qBankAccNoColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qBankAccNoColumn) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.PaymentEntityColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.PaymentEntityColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' String read and write through qStockCodeColumn. Only DBNull makes the read fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.qStockCodeColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.qStockCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' ContractNote has no Try/Catch, so an empty cell surfaces as InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ContractNoteColumn), String)
                End Get
                Set(value As String)
                    Me(Me.tableLorvoVexPositionTrn.ContractNoteColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Double exchange-rate cell read with CType. DBNull throws, and a stored 1.3 reads
            ''' back as 1.3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionTrn.ExchgRateSFColumn), Double)
                End Get
                Set(value As Double)
                    Me(Me.tableLorvoVexPositionTrn.ExchgRateSFColumn) = value
                End Set
            End Property
        End Class
    End Class
End Namespace
