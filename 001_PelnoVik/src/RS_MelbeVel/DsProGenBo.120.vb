' Gives rows of two stored-procedure result tables typed, per-column access on top of the general
' DataRow indexer. Each property reads its cell through a column object held by the owning typed
' table and casts it to the column's .NET type. When the cell holds DBNull, that cast raises
' InvalidCastException, which the property turns into a StrongTypingException naming the column
' and the table. Each IsXNull/SetXNull pair tests or writes DBNull for one column, so callers test
' a nullable cell with IsXNull before reading its property. Every accessor reaches its column
' through the row's reference to its typed table.
Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet

    Partial Public Class sp_AccountMovementRow
        Inherits DataRow

        ''' <summary>
        ''' Reports whether this row's qRptGrp1ID cell holds DBNull. The cell is looked up by column
        ''' object on the typed table, not by column name, so a renamed column cannot silently miss.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsqRptGrp1IDNull() As Boolean
            ' DataRow.IsNull with a DataColumn checks the row's current value; the column must
            ' belong to this row's table, or the call throws instead of returning False.
            Return Me.IsNull(Me.tablesp_AccountMovement.qRptGrp1IDColumn)
        End Function

        ''' <summary>
        ''' Empties qRptGrp1ID by storing DBNull in it, the state that IsqRptGrp1IDNull then reports
        ''' as True.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqRptGrp1IDNull()
            ' Convert.DBNull is the same object as DBNull.Value. A column whose AllowDBNull is
            ' False rejects this write, and like any indexer write it raises the table's
            ' column-change events.
            Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same DBNull test as for qRptGrp1ID, applied to AssetCodeDescription; a True result means
        ''' a typed read of that cell would fail rather than return a value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAssetCodeDescriptionNull() As Boolean
            ' Goes through the typed table's column object, so it keeps working if column ordinals
            ' shift.
            Return Me.IsNull(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn)
        End Function

        ''' <summary>
        ''' Clears AssetCodeDescription to DBNull; afterwards IsAssetCodeDescriptionNull returns
        ''' True until a real value is written.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAssetCodeDescriptionNull()
            ' Subject to the column's AllowDBNull setting, like every other SetXNull method in
            ' this document.
            Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_AccountViewListingRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table, cast once in the constructor so that every property and null helper
        ''' below reaches its column objects without recasting Me.Table on each call.
        ''' </summary>
        Private tablesp_AccountViewListing As sp_AccountViewListingDataTable

        ''' <summary>
        ''' Friend, so rows cannot be built outside this assembly; the DataRowBuilder ties the new
        ''' row to the table that is creating it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first: it attaches the row to the builder's table, and
            ' Me.Table has no value until it has done so.
            MyBase.New(rb)
            ' If the builder belongs to a table of any other type, this CType throws
            ' InvalidCastException, so an sp_AccountViewListingRow can only exist inside an
            ' sp_AccountViewListingDataTable.
            Me.tablesp_AccountViewListing = CType(Me.Table, sp_AccountViewListingDataTable)
        End Sub

        ''' <summary>
        ''' Typed view of qFundCode. A cell holding "ABC" reads back as "ABC", but a DBNull cell
        ''' makes the getter throw, so check IsqFundCodeNull first whenever the cell may be empty.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qFundCode() As String
            Get
                Try
                    ' CType from Object to String passes a stored string through unchanged; only a
                    ' DBNull cell (or a non-string value) reaches the Catch below.
                    Return CType(Me(Me.tablesp_AccountViewListing.qFundCodeColumn), String)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message names the column and the table, so a failed read shows exactly which
                    ' empty cell was touched.
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The write goes through the DataRow indexer, which checks the value against the
                ' column's DataType and constraints and raises column-change events.
                Me(Me.tablesp_AccountViewListing.qFundCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AgentCode works like qFundCode: the string comes back as stored, and an empty cell
        ''' raises StrongTypingException unless IsAgentCodeNull is checked first.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AgentCode() As String
            Get
                Try
                    ' Fails with InvalidCastException only when the cell is not a string, which in
                    ' practice means DBNull.
                    Return CType(Me(Me.tablesp_AccountViewListing.AgentCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AgentCode' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning a string replaces whatever was there, including DBNull, so a later
                ' IsAgentCodeNull returns False.
                Me(Me.tablesp_AccountViewListing.AgentCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed string access to qStockCode, with the same DBNull-to-StrongTypingException rule as
        ''' the other string columns.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qStockCode() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_AccountViewListing.qStockCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the value through the same indexer that IsqStockCodeNull and
                ' SetqStockCodeNull use, so the three stay consistent with each other.
                Me(Me.tablesp_AccountViewListing.qStockCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column. A stored 12.5 reads as 12.5D, but DBNull cannot become a Decimal, so an
        ''' empty cell throws instead of reading as zero.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Units() As Decimal
            Get
                Try
                    ' CType cannot turn DBNull into a value type, so no default value is ever
                    ' returned; an empty Units cell always lands in the Catch below.
                    Return CType(Me(Me.tablesp_AccountViewListing.UnitsColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Units' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal cannot hold Nothing, so this setter can never store an empty value;
                ' clearing the cell needs SetUnitsNull.
                Me(Me.tablesp_AccountViewListing.UnitsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cost follows the Units pattern. For example, a cell holding 1000 returns 1000D, while a
        ''' DBNull cell throws StrongTypingException naming 'Cost'.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Cost() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablesp_AccountViewListing.CostColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cost' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' To represent "no cost" rather than zero, call SetCostNull; writing 0 here stores
                ' an actual zero, and IsCostNull then returns False.
                Me(Me.tablesp_AccountViewListing.CostColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The property is named Value, so inside the setter the parameter value and the property
        ''' differ only in case; the indexer line below writes the parameter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Value() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablesp_AccountViewListing.ValueColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Value' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes the Decimal argument into the Value column; the same-named property is
                ' not re-entered, because the write goes through the indexer.
                Me(Me.tablesp_AccountViewListing.ValueColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date column. A stored date reads back as a Date; a DBNull cell throws rather than
        ''' returning Date.MinValue, so test IsCloseDateNull for rows that may lack one.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CloseDate() As Date
            Get
                Try
                    ' CType to Date accepts only a stored date value here; DBNull sends control to
                    ' the Catch.
                    Return CType(Me(Me.tablesp_AccountViewListing.CloseDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CloseDate' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' A Date argument always carries a value, so this setter cannot clear the cell;
                ' SetCloseDateNull is the only way to empty it.
                Me(Me.tablesp_AccountViewListing.CloseDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FundName through MailingAddress all use the same string read/write pattern; each getter
        ''' throws a StrongTypingException naming its own column when the cell is empty.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FundName() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_AccountViewListing.FundNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundName' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.FundNameColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Principal() As String
            Get
                Try
                    ' Same cast-and-wrap sequence as qFundCode, applied to the Principal column.
                    Return CType(Me(Me.tablesp_AccountViewListing.PrincipalColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Principal' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.PrincipalColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PrincipalType() As String
            Get
                Try
                    ' PrincipalType is read independently of Principal; either cell may be DBNull
                    ' while the other holds a value.
                    Return CType(Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PrincipalType' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Firstname() As String
            Get
                Try
                    ' Firstname, Surname and Othername are read one cell at a time, so code that
                    ' joins them must check each IsXNull separately, or a single empty part
                    ' throws.
                    Return CType(Me(Me.tablesp_AccountViewListing.FirstnameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Firstname' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.FirstnameColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Surname() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_AccountViewListing.SurnameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Surname' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.SurnameColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Othername() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_AccountViewListing.OthernameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Othername' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.OthernameColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Tel() As String
            Get
                Try
                    ' Tel uses the same wrapper; nothing here checks the format of the string it
                    ' returns.
                    Return CType(Me(Me.tablesp_AccountViewListing.TelColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Tel' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.TelColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Email() As String
            Get
                Try
                    ' Email is returned exactly as stored, with no trimming or validation.
                    Return CType(Me(Me.tablesp_AccountViewListing.EmailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Email' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.EmailColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MailingAddress() As String
            Get
                Try
                    ' MailingAddress is returned as one stored string; nothing here splits or
                    ' joins its parts.
                    Return CType(Me(Me.tablesp_AccountViewListing.MailingAddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MailingAddress' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OriCode() As String
            Get
                Try
                    ' OriCode, AccountCAT and tagID below follow the identical string pattern,
                    ' each with its own DBNull test and clear helper further down.
                    Return CType(Me(Me.tablesp_AccountViewListing.OriCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OriCode' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.OriCodeColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AccountCAT() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_AccountViewListing.AccountCATColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccountCAT' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.AccountCATColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property tagID() As String
            Get
                Try
                    ' tagID is typed as String, so a numeric-looking value still comes back as
                    ' text and is never parsed.
                    Return CType(Me(Me.tablesp_AccountViewListing.tagIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tagID' in table 'sp_AccountViewListing' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesp_AccountViewListing.tagIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The IsXNull/SetXNull pairs from here to the end of the class cover the same nineteen
        ''' columns as the properties above, in the same order.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsqFundCodeNull() As Boolean
            ' Each IsXNull returns True exactly in the cases where the matching property getter
            ' would throw, so a True result means "don't read the property."
            Return Me.IsNull(Me.tablesp_AccountViewListing.qFundCodeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqFundCodeNull()
            ' Stores DBNull, so the next qFundCode read throws until a string is written again.
            Me(Me.tablesp_AccountViewListing.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAgentCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.AgentCodeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAgentCodeNull()
            Me(Me.tablesp_AccountViewListing.AgentCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.qStockCodeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqStockCodeNull()
            Me(Me.tablesp_AccountViewListing.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsUnitsNull() As Boolean
            ' For Decimal and Date columns this is the only way to tell an empty cell apart,
            ' because the getters cannot return a null value.
            Return Me.IsNull(Me.tablesp_AccountViewListing.UnitsColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetUnitsNull()
            ' Clears Units to DBNull, which the Decimal setter cannot do because it only accepts a
            ' value.
            Me(Me.tablesp_AccountViewListing.UnitsColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.CostColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCostNull()
            Me(Me.tablesp_AccountViewListing.CostColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.ValueColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetValueNull()
            ' Clears the Value column; afterwards IsValueNull returns True and the Value getter
            ' throws.
            Me(Me.tablesp_AccountViewListing.ValueColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCloseDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.CloseDateColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCloseDateNull()
            ' Gives CloseDate an empty state that a Date argument to the CloseDate setter cannot
            ' express.
            Me(Me.tablesp_AccountViewListing.CloseDateColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.FundNameColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFundNameNull()
            Me(Me.tablesp_AccountViewListing.FundNameColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPrincipalNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPrincipalNull()
            Me(Me.tablesp_AccountViewListing.PrincipalColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPrincipalTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.PrincipalTypeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPrincipalTypeNull()
            Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFirstnameNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.FirstnameColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFirstnameNull()
            Me(Me.tablesp_AccountViewListing.FirstnameColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSurnameNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.SurnameColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSurnameNull()
            ' Clearing Surname leaves Firstname and Othername untouched; each name part is nulled
            ' independently.
            Me(Me.tablesp_AccountViewListing.SurnameColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsOthernameNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.OthernameColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetOthernameNull()
            Me(Me.tablesp_AccountViewListing.OthernameColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.TelColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTelNull()
            Me(Me.tablesp_AccountViewListing.TelColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.EmailColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEmailNull()
            ' Writes DBNull rather than an empty string, so IsEmailNull then returns True, whereas
            ' storing "" through the Email setter would leave it False.
            Me(Me.tablesp_AccountViewListing.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMailingAddressNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.MailingAddressColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMailingAddressNull()
            Me(Me.tablesp_AccountViewListing.MailingAddressColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsOriCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.OriCodeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetOriCodeNull()
            Me(Me.tablesp_AccountViewListing.OriCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAccountCATNull() As Boolean
            Return Me.IsNull(Me.tablesp_AccountViewListing.AccountCATColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAccountCATNull()
            Me(Me.tablesp_AccountViewListing.AccountCATColumn) = Global.System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IstagIDNull() As Boolean
            ' Last DBNull test in this class; like the others, it checks only the current value of
            ' the cell.
            Return Me.IsNull(Me.tablesp_AccountViewListing.tagIDColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SettagIDNull()
            ' Clears tagID; a column that does not allow nulls rejects this write, as with every
            ' SetXNull here.
            Me(Me.tablesp_AccountViewListing.tagIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_ClientViewListingRow
        Inherits DataRow

    End Class

End Class
End Namespace
