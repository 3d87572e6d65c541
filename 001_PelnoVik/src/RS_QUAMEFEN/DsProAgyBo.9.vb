' Defines part of the DsProAgyBo typed DataSet: a strongly typed table whose eleven columns are
' keyed by a four-column primary key, plus the constructors, count and indexer of a second typed
' table. The column fields are filled either by InitClass, which builds the columns, or by
' InitVars, which looks up columns that already exist after a clone or deserialization; the typed
' properties read those fields, so one of the two must run first. Rows are created through NewRow
' and NewRowFromBuilder, so they come back as typed rows. Row events are passed on as typed
' events, and GetTypedTableSchema supplies the table's XML schema type and registers the DataSet
' schema once per schema set.
Imports System.IO
Imports System.Xml.Schema

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet

    Partial Public Class _AgentTrailerCommCalsavoDataTable
        Inherits TypedTableBase(Of _AgentTrailerCommCalsavoRow)

        ''' <summary>
        ''' Returns the cached column object; this is Nothing until InitClass or InitVars has set
        ''' the field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BaseFlagColumn() As DataColumn
            Get
                Return Me.columnBaseFlag
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property TrailerRateColumn() As DataColumn
            Get
                Return Me.columnTrailerRate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ThChargeCodeColumn() As DataColumn
            Get
                Return Me.columnThChargeCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OvrTrailerRateColumn() As DataColumn
            Get
                Return Me.columnOvrTrailerRate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        ''' <summary>
        ''' Live row count, including rows marked Deleted but not yet accepted, because it reads
        ''' Rows.Count directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the untyped row to the typed row class; an index outside 0 to Count-1 raises
        ''' IndexOutOfRangeException from the row collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As _AgentTrailerCommCalsavoRow
            Get
                Return CType(Me.Rows(index), _AgentTrailerCommCalsavoRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds an already built row, normally one from New_AgentTrailerCommCalsavoRow; adding a
        ''' row that belongs to another table, or one already added, raises an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub Add_AgentTrailerCommCalsavoRow(ByVal row As _AgentTrailerCommCalsavoRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function Add_AgentTrailerCommCalsavoRow(ByVal EffectiveDate As Date, _
                                  ByVal qAgentComCategory As String, ByVal Rank As Integer, ByVal qCurrencyCode As String, _
                                  ByVal qTrailerComType As String, ByVal BaseFlag As Short, ByVal TrailerRate As Decimal, ByVal parent_AgentChargeCodeCalsavoRowByFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo As _AgentChargeCodeCalsavoRow, _
                                  ByVal OvrTrailerRate As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentTrailerCommCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds;
            ' the row stays detached until Rows.Add.
            Dim row_AgentTrailerCommCalsavoRow As _AgentTrailerCommCalsavoRow = CType(Me.NewRow, _AgentTrailerCommCalsavoRow)
            ' Array order must match the column order in InitClass: slot 7 is ThChargeCode, which
            ' is why it starts as Nothing and is filled from the parent row.
            Dim columnValuesArray() As Object = New Object() {EffectiveDate, qAgentComCategory, Rank, qCurrencyCode, qTrailerComType, BaseFlag, TrailerRate, Nothing, OvrTrailerRate, KeyInBy, KeyInDate}
            If (Not (parent_AgentChargeCodeCalsavoRowByFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo) Is Nothing) Then
                ' Copies the parent row's first column value into ThChargeCode, so the new row
                ' takes the parent's key instead of a caller-supplied code.
                columnValuesArray(7) = parent_AgentChargeCodeCalsavoRowByFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo(0)
            End If
            row_AgentTrailerCommCalsavoRow.ItemArray = columnValuesArray
            ' Constraints are checked here, so a duplicate of the four key values or a null in a
            ' non-null column makes this call throw, and the row is not added.
            Me.Rows.Add(row_AgentTrailerCommCalsavoRow)
            Return row_AgentTrailerCommCalsavoRow
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key defined in InitClass; the arguments must be given in
        ''' key column order and Nothing is returned when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByEffectiveDateqAgentComCategoryRankqCurrencyCode(ByVal EffectiveDate As Date, ByVal qAgentComCategory As String, ByVal Rank As Integer, ByVal qCurrencyCode As String) As _AgentTrailerCommCalsavoRow
            ' Rows.Find needs the primary key set by the UniqueConstraint in InitClass; without it
            ' Find throws instead of searching.
            Return CType(Me.Rows.Find(New Object() {EffectiveDate, qAgentComCategory, Rank, qCurrencyCode}), _AgentTrailerCommCalsavoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but the
            ' typed column fields of that copy are still empty.
            Dim cln As _AgentTrailerCommCalsavoDataTable = CType(MyBase.Clone, _AgentTrailerCommCalsavoDataTable)
            ' Rebinds the copy's column fields to its own columns; without this its typed column
            ' properties would return Nothing.
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base class when cloning or copying, so the result is this typed table
            ' and not a plain DataTable.
            Return New _AgentTrailerCommCalsavoDataTable()
        End Function

        ''' <summary>
        ''' Looks up existing columns by name instead of creating them; a name not present leaves
        ''' that field as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnqTrailerComType = MyBase.Columns("qTrailerComType")
            Me.columnBaseFlag = MyBase.Columns("BaseFlag")
            Me.columnTrailerRate = MyBase.Columns("TrailerRate")
            Me.columnThChargeCode = MyBase.Columns("ThChargeCode")
            Me.columnOvrTrailerRate = MyBase.Columns("OvrTrailerRate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub

        ''' <summary>
        ''' Builds the schema once at construction; the order of Columns.Add sets the ItemArray
        ''' order used by Add_AgentTrailerCommCalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnqAgentComCategory = New DataColumn("qAgentComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentComCategory)
            Me.columnRank = New DataColumn("Rank", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnqTrailerComType = New DataColumn("qTrailerComType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrailerComType)
            Me.columnBaseFlag = New DataColumn("BaseFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFlag)
            Me.columnTrailerRate = New DataColumn("TrailerRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrailerRate)
            Me.columnThChargeCode = New DataColumn("ThChargeCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThChargeCode)
            Me.columnOvrTrailerRate = New DataColumn("OvrTrailerRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvrTrailerRate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final True makes this constraint the primary key over EffectiveDate,
            ' qAgentComCategory, Rank and qCurrencyCode, so no two rows may share all four values.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEffectiveDate, Me.columnqAgentComCategory, Me.columnRank, Me.columnqCurrencyCode}, True))
            Me.columnEffectiveDate.AllowDBNull = False
            Me.columnqAgentComCategory.AllowDBNull = False
            ' A string longer than MaxLength is rejected when assigned; for example, a
            ' six-character category fails against the limit of 5.
            Me.columnqAgentComCategory.MaxLength = 5
            Me.columnRank.AllowDBNull = False
            Me.columnqCurrencyCode.AllowDBNull = False
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqTrailerComType.AllowDBNull = False
            Me.columnqTrailerComType.MaxLength = 3
            Me.columnBaseFlag.AllowDBNull = False
            Me.columnTrailerRate.AllowDBNull = False
            Me.columnThChargeCode.AllowDBNull = False
            Me.columnThChargeCode.MaxLength = 5
            Me.columnOvrTrailerRate.AllowDBNull = False
            Me.columnKeyInBy.AllowDBNull = False
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row holding the column defaults; it joins the table only when
        ''' passed to Add_AgentTrailerCommCalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function New_AgentTrailerCommCalsavoRow() As _AgentTrailerCommCalsavoRow
            Return CType(Me.NewRow, _AgentTrailerCommCalsavoRow)
        End Function

        ''' <summary>
        ''' Lets NewRow and the loading paths create the typed row class for every row in this
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _AgentTrailerCommCalsavoRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_AgentTrailerCommCalsavoRow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped RowChanged event first; the typed event follows only
        ''' when a handler is attached, so building the event args costs nothing otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._AgentTrailerCommCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgentTrailerCommCalsavoRowChanged(Me, New _AgentTrailerCommCalsavoRowChangeEvent(CType(e.Row, _AgentTrailerCommCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is committed, so a handler that throws here stops the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgentTrailerCommCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgentTrailerCommCalsavoRowChanging(Me, New _AgentTrailerCommCalsavoRowChangeEvent(CType(e.Row, _AgentTrailerCommCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after deletion; the row is then in the Deleted state, so reading its current
        ''' values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgentTrailerCommCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgentTrailerCommCalsavoRowDeleted(Me, New _AgentTrailerCommCalsavoRowChangeEvent(CType(e.Row, _AgentTrailerCommCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgentTrailerCommCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgentTrailerCommCalsavoRowDeleting(Me, New _AgentTrailerCommCalsavoRowChangeEvent(CType(e.Row, _AgentTrailerCommCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, so no pending
        ''' deletion is left for a later update to send to a data source.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Remove_AgentTrailerCommCalsavoRow(ByVal row As _AgentTrailerCommCalsavoRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type for this table and makes sure the schema set holds the
        ''' DataSet's schema, adding it only when no matching schema is found under its target
        ''' namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' A temporary DataSet supplies the namespace and the serializable schema for the steps
            ' below.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProAgyBo = New DsProAgyBo()
            ' The first wildcard allows any number of elements from the XML Schema namespace, from
            ' zero up to unbounded.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace; Lax
            ' means those elements are validated only when a schema for them is known.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values, so any instance must state this DataSet's
            ' namespace and this exact table type name.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_AgentTrailerCommCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Schemas already registered under the same target namespace are compared byte by byte
            ' with the DataSet schema as written out, to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' The second stream is cleared and reused for each candidate schema, so
                        ' lengths are compared on fresh content each time.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different written lengths rule a schema out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step and stops at the first differing pair or
                            ' when s1 runs out.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' When s1's read position reached its end, the candidate is taken as
                            ' already present and the type is returned without adding the schema
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no matching schema was found, or when the namespace was absent; the
            ' DataSet schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class sp_GenerateAgentUTFTrailerHistDataTable
        Inherits TypedTableBase(Of sp_GenerateAgentUTFTrailerHistRow)

        ''' <summary>
        ''' Sets the table name, then builds the columns between BeginInit and EndInit so the table
        ''' defers its initialization work until the schema is complete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()

            MyBase.New()
            MyBase.TableName = "sp_GenerateAgentUTFTrailerHist"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()

        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but none of its columns or rows;
        ''' table.DataSet must not be Nothing, because every comparison reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            MyBase.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the table overrides its
            ' DataSet's value, so tables that match the DataSet keep inheriting from it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                MyBase.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                MyBase.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                MyBase.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison.
            MyBase.Prefix = table.Prefix
            MyBase.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores schema and data from the serialized form; InitVars then
        ''' binds the column fields to the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Live row count read straight from Rows, so rows marked Deleted but not yet accepted are
        ''' counted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row; an index outside 0 to Count-1
        ''' raises IndexOutOfRangeException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GenerateAgentUTFTrailerHistRow
            Get
                Return CType(Me.Rows(index), sp_GenerateAgentUTFTrailerHistRow)
            End Get
        End Property

    End Class

End Class
End Namespace
