' Defines two strongly typed tables inside the DsProGenFo dataset: one holding strategy codes,
' names, fund counts and total NAV, the other holding fund codes, names, NAV, investment amounts
' and cash balances. Each table builds its columns and primary-key constraint once in InitClass
' when it is constructed. InitVars re-binds the cached column fields by name whenever the columns
' already exist, which happens after Clone or deserialization. Rows are produced through
' NewRowFromBuilder, so every row is the typed row class. The base table's row events are
' re-raised as typed events after the base handling runs. GetTypedTableSchema supplies an XML
' schema type for serialization and adds the dataset schema to the set only when no byte-identical
' copy is already present.
Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet

    Partial Public Class ModelPortfolioOverviewDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModelPortfolioOverviewRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs a fresh empty table of the same kind,
            ' for example inside Clone. Returning the typed class is what lets a typed Clone
            ' safely cast the base result.
            Return New ModelPortfolioOverviewDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Re-binds each cached column field by looking it up by name in the existing column
            ' collection, without creating anything. The names here must match those in InitClass
            ' exactly; a mismatch would leave the field Nothing and break every typed accessor
            ' that uses it.
            Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
            Me.columnStrategyName = MyBase.Columns("StrategyName")
            Me.columnNoOfFund = MyBase.Columns("NoOfFund")
            Me.columnTotalNAV = MyBase.Columns("TotalNAV")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' The columns are added in the order qStrategyCode, StrategyName, NoOfFund, TotalNAV.
            ' That order is the positional order a row's ItemArray follows.
            Me.columnqStrategyCode = New Global.System.Data.DataColumn("qStrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStrategyCode)
            Me.columnStrategyName = New Global.System.Data.DataColumn("StrategyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrategyName)
            Me.columnNoOfFund = New Global.System.Data.DataColumn("NoOfFund", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfFund)
            Me.columnTotalNAV = New Global.System.Data.DataColumn("TotalNAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNAV)
            ' Passing True makes this unique constraint the table's primary key, and Rows.Find
            ' relies on that key. Adding a second row with an existing strategy code raises a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStrategyCode}, True))
            ' A strategy code may not be null and may hold at most 50 characters. A strategy name
            ' is also required and is limited to 150 characters.
            Me.columnqStrategyCode.AllowDBNull = False
            Me.columnqStrategyCode.Unique = True
            Me.columnqStrategyCode.MaxLength = 50
            Me.columnStrategyName.AllowDBNull = False
            Me.columnStrategyName.MaxLength = 150
            ' The fund count and total NAV can be set while a row is still detached. Once the row
            ' has been added to the table, they can no longer be changed through it.
            Me.columnNoOfFund.ReadOnly = True
            Me.columnTotalNAV.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewModelPortfolioOverviewRow() As ModelPortfolioOverviewRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds. The returned
            ' row stays detached until it is added.
            Return CType(Me.NewRow(), ModelPortfolioOverviewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is the single point where rows of this table are built. It is why every row the
            ' table hands out is a ModelPortfolioOverviewRow.
            Return New ModelPortfolioOverviewRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to expect when it creates row arrays.
            Return GetType(ModelPortfolioOverviewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable subscribers see the change before
            ' typed ones do. The typed event is created and raised only when at least one handler
            ' is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.ModelPortfolioOverviewRowChangedEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioOverviewRowChanged(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row, ModelPortfolioOverviewRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Follows the same pattern for the changing notification: base first, then the typed
            ' event if it has any handlers.
            MyBase.OnRowChanging(e)
            If (Not (Me.ModelPortfolioOverviewRowChangingEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioOverviewRowChanging(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row, ModelPortfolioOverviewRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Re-raises the deleted notification with the row cast to the typed class, after base
            ' handling.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ModelPortfolioOverviewRowDeletedEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioOverviewRowDeleted(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row, ModelPortfolioOverviewRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Re-raises the deleting notification as a typed event, after base handling.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ModelPortfolioOverviewRowDeletingEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioOverviewRowDeleting(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row, ModelPortfolioOverviewRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveModelPortfolioOverviewRow(ByVal row As ModelPortfolioOverviewRow)
            ' Rows.Remove takes the row out of the collection immediately instead of marking it
            ' Deleted. A later update would therefore see no deletion for it, unlike calling
            ' Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Builds the schema type returned for this table. Its sequence accepts any number of XML
        ''' Schema elements followed by diffgram content, with both parts processed laxly. Two fixed
        ''' attributes record the dataset namespace and this table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This fresh dataset instance serves only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Using Decimal.MaxValue for MaxOccurs lets the sequence accept any number of schema
            ' elements, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required. MaxOccurs is left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ModelPortfolioOverviewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the set already holds schemas for the dataset's target namespace, each one is
            ' compared with this schema before anything is added, so the set does not gain a
            ' duplicate.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized into s1 once. Each candidate from the set
                    ' is written into s2, which is cleared to zero length before every write so
                    ' old bytes never remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first filters out most candidates cheaply. Only
                        ' schemas of equal length go on to the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance together while their bytes match, stopping at
                            ' the end of s1 or at the first difference. For example, with two
                            ' 100-byte streams that differ at the 40th byte, the loop stops with
                            ' Position 40, which is short of 100, so that candidate is rejected.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched. The type is
                            ' returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early on a
                    ' match or leaves the loop without one.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' This point is reached when the namespace is absent or no candidate matched byte for
            ' byte. A schema with the same namespace but different content is therefore added
            ' alongside the existing one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class ModelPortfolioFundListDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModelPortfolioFundListRow)

        ''' <summary>
        ''' Each column field is set either by InitClass, at construction, or by InitVars, after
        ''' Clone or deserialization. The column properties return these fields directly.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnFundName As Global.System.Data.DataColumn

        Private columnNAV As Global.System.Data.DataColumn

        Private columnInvestmentAmt As Global.System.Data.DataColumn

        Private columnCashBalance As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' The columns and the key constraint are built between BeginInit and EndInit. As a
            ' result, the table's initialization ends only after its whole schema is in place.
            Me.TableName = "ModelPortfolioFundList"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property InvestmentAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvestmentAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CashBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashBalance
            End Get
        End Property

        ''' <summary>
        ''' Hidden from designer property grids. It reports the current number of rows, deleted ones
        ''' included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ModelPortfolioFundListRow
            Get
                ' Indexes the underlying row collection and casts the result. An index outside 0
                ' to Count minus 1 throws from Rows.
                Return CType(Me.Rows(index), ModelPortfolioFundListRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised only by the OnRow overrides below, each after the base
        ''' notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event ModelPortfolioFundListRowChanging As ModelPortfolioFundListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event ModelPortfolioFundListRowChanged As ModelPortfolioFundListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event ModelPortfolioFundListRowDeleting As ModelPortfolioFundListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event ModelPortfolioFundListRowDeleted As ModelPortfolioFundListRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddModelPortfolioFundListRow(ByVal row As ModelPortfolioFundListRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddModelPortfolioFundListRow(ByVal qFundCode As String, ByVal FundName As String, ByVal NAV As Decimal, ByVal InvestmentAmt As Double, ByVal CashBalance As Double) As ModelPortfolioFundListRow
            Dim rowModelPortfolioFundListRow As ModelPortfolioFundListRow = CType(Me.NewRow, ModelPortfolioFundListRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, NAV, InvestmentAmt, CashBalance}
            rowModelPortfolioFundListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModelPortfolioFundListRow)
            Return rowModelPortfolioFundListRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByqFundCode(ByVal qFundCode As String) As ModelPortfolioFundListRow
            ' Searches by the primary key from the unique constraint, using a one-element array
            ' for the single key column. It returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qFundCode}), ModelPortfolioFundListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into new column objects. InitVars must then re-bind
            ' the clone's fields, or they would stay Nothing.
            Dim cln As ModelPortfolioFundListDataTable = CType(MyBase.Clone, ModelPortfolioFundListDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModelPortfolioFundListDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnInvestmentAmt = MyBase.Columns("InvestmentAmt")
            Me.columnCashBalance = MyBase.Columns("CashBalance")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' The columns are added in the order qFundCode, FundName, NAV, InvestmentAmt,
            ' CashBalance, which ItemArray positions follow.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnInvestmentAmt = New Global.System.Data.DataColumn("InvestmentAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentAmt)
            Me.columnCashBalance = New Global.System.Data.DataColumn("CashBalance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashBalance)
            ' The fund code becomes the primary key. It must be non-null, unique and at most 15
            ' characters long.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, True))
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.Unique = True
            Me.columnqFundCode.MaxLength = 15
            ' A fund name is required and is limited to 350 characters.
            Me.columnFundName.AllowDBNull = False
            Me.columnFundName.MaxLength = 350
            ' NAV, investment amount and cash balance can only be set while a row is detached, for
            ' example through the ItemArray overload of AddModelPortfolioFundListRow.
            Me.columnNAV.ReadOnly = True
            Me.columnInvestmentAmt.ReadOnly = True
            Me.columnCashBalance.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewModelPortfolioFundListRow() As ModelPortfolioFundListRow
            ' The cast is safe because NewRow always goes through NewRowFromBuilder. The row is
            ' detached until it is added.
            Return CType(Me.NewRow, ModelPortfolioFundListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This builder hook is why every row of this table is a ModelPortfolioFundListRow.
            Return New ModelPortfolioFundListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class so that the base table creates arrays of the right type.
            Return GetType(ModelPortfolioFundListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs before the typed ModelPortfolioFundListRowChanged event,
            ' which is raised only when it has handlers.
            MyBase.OnRowChanged(e)
            If (Not (Me.ModelPortfolioFundListRowChangedEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundListRowChanged(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row, ModelPortfolioFundListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Re-raises the changing notification with the row cast to the typed class.
            MyBase.OnRowChanging(e)
            If (Not (Me.ModelPortfolioFundListRowChangingEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundListRowChanging(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row, ModelPortfolioFundListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Re-raises the deleted notification as a typed event after base handling.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ModelPortfolioFundListRowDeletedEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundListRowDeleted(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row, ModelPortfolioFundListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Re-raises the deleting notification as a typed event after base handling.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ModelPortfolioFundListRowDeletingEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundListRowDeleting(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row, ModelPortfolioFundListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveModelPortfolioFundListRow(ByVal row As ModelPortfolioFundListRow)
            ' Removes the row from the collection at once, so it is not kept as a Deleted row for
            ' a later update.
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
End Namespace
