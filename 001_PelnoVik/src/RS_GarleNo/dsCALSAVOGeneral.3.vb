' Defines typed in-memory tables that belong to one dataset class. The first table is shown only
' in part: its typed row events, row removal and XML schema method. The second table stores
' trustee email settings, one row per trustee code. Each table builds its columns in InitClass
' when constructed and rebinds its column fields by name in InitVars after deserialization or
' cloning. Each table also turns the base DataTable row notifications into typed events. The
' shared schema method adds the dataset schema to a caller's XmlSchemaSet only when no byte-equal
' copy is already there.
Namespace RS_GarleNo

    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet

        Partial Public Class aaDORDAVIOSendTrusteeRepCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSendTrusteeRepCalsavoRow)

            ''' <summary>
            ''' Calls the base handler first, so plain DataTable RowChanging listeners run before
            ''' typed listeners. It then passes the same row and action on, with the row cast to the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowChanging(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
            End Sub

            ''' <summary>
            ''' Raised after a row is marked deleted. Base listeners still run first, then typed
            ''' listeners get the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleted(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
            End Sub

            ''' <summary>
            ''' Raised before the delete takes effect. An exception thrown by any listener, base or
            ''' typed, propagates out of the delete call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleting(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
            End Sub

            ''' <summary>
            ''' Rows.Remove detaches the row at once, which is the same as Delete followed by
            ''' AcceptChanges. No pending deletion is left for a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub RemoveaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Describes the table to XML serialization as a complex type. The type holds an
            ''' optional, unbounded inline schema element followed by one required diffgram element.
            ''' It carries fixed attributes for the dataset namespace and this table's type name. As
            ''' a side effect, it ensures the dataset schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is used only to read its Namespace and to produce its
                ' serializable schema. None of its data is used.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' Stands for inline schema elements from the XML Schema namespace: zero or more,
                ' with lax processing. Lax processing means they are validated only where a
                ' matching schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Stands for the diffgram element carrying the rows. MinOccurs is 1 and MaxOccurs
                ' keeps its default, so exactly one is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace comes from a new dsCALSAVOGeneral instance. The attribute must be
                ' changed whenever the dataset namespace changes.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' A fixed tableTypeName lets a reader of the schema tell which typed table class
                ' the complex type belongs to.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSendTrusteeRepCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added to xs only when that namespace holds no copy whose
                ' serialized bytes match. Repeated calls with the same xs then leave one copy, not
                ' duplicates.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, which serves as the
                        ' reference for every candidate in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write clears the previous candidate's
                            ' bytes and moves its position back to 0, so each comparison starts
                            ' from empty.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs from s1 are skipped
                            ' without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Reads s1 and s2 in step, one byte at a time, while the bytes
                                ' agree. Reaching the end of s1 here is taken as a match.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' On a match, the type is returned at once and xs is left
                                ' unchanged. The Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' Both streams are closed on every exit path: a match, an exception, or
                        ' running out of candidates.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or no candidate matched, so the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Partial Public Class aaDORDAVIOTrusteeEmailCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTrusteeEmailCalsavoRow)

            ''' <summary>
            ''' The column fields are filled by InitClass on normal construction and by InitVars
            ''' after deserialization or Clone. Until one of those runs, the column properties
            ''' return Nothing.
            ''' </summary>
            Private columnqTrusteeCode As Global.System.Data.DataColumn

            Private columnTrusteeName As Global.System.Data.DataColumn

            Private columnTrusteeDesc As Global.System.Data.DataColumn

            Private columnTrusteeEmail As Global.System.Data.DataColumn

            Private columnRecipients As Global.System.Data.DataColumn

            Private columnKeyInDate As Global.System.Data.DataColumn

            Private columnKeyInBy As Global.System.Data.DataColumn

            ''' <summary>
            ''' Sets the table name, then builds columns and constraints inside a BeginInit/EndInit
            ''' pair, so every instance made this way starts with the full schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOTrusteeEmailCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies only the settings of another table that differ from that table's dataset;
            ''' otherwise the values are inherited from whichever dataset this table joins. The
            ''' source must belong to a DataSet, because its settings are compared with the
            ''' dataset's. This constructor creates no columns and binds no column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' Deserialization constructor. The base restores the columns from the serialized data,
            ''' and InitVars then binds the column fields to them by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property qTrusteeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrusteeCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property TrusteeNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeName
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property TrusteeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeDesc
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property TrusteeEmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeEmail
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property RecipientsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecipients
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. The value is the live row
            ''' count, including rows marked deleted but not yet accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
             Global.System.ComponentModel.Browsable(false)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' The index goes straight to the Rows collection, so an index out of range throws
            ''' there. The cast succeeds because NewRowFromBuilder creates every row as the typed
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOTrusteeEmailCalsavoRow
                Get
                    Return CType(Me.Rows(index), aaDORDAVIOTrusteeEmailCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, always after the base
            ''' DataTable event for the same change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanging As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanged As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleting As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleted As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler

            ''' <summary>
            ''' Adding enforces Constraint1 and the not-null rules set in InitClass, so a duplicate
            ''' qTrusteeCode or an unset required column makes the add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Sub AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal row As aaDORDAVIOTrusteeEmailCalsavoRow)
                ' A row created by another table cannot be added and throws ArgumentException. Use
                ' NewaaDORDAVIOTrusteeEmailCalsavoRow to create it.
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Values are assigned by position, so the array order must match the column order in
            ''' InitClass. For example, qTrusteeCode goes to column 0 and KeyInBy to column 6.
            ''' Length limits apply on assignment: a 15-character code is accepted, while a
            ''' 16-character one throws before the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Function AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal qTrusteeCode As String, ByVal TrusteeName As String, ByVal TrusteeDesc As String, ByVal TrusteeEmail As String, ByVal Recipients As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOTrusteeEmailCalsavoRow
                Dim rowaaDORDAVIOTrusteeEmailCalsavoRow As aaDORDAVIOTrusteeEmailCalsavoRow = CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qTrusteeCode, TrusteeName, TrusteeDesc, TrusteeEmail, Recipients, KeyInDate, KeyInBy}
                rowaaDORDAVIOTrusteeEmailCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOTrusteeEmailCalsavoRow)
                Return rowaaDORDAVIOTrusteeEmailCalsavoRow
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function FindByqTrusteeCode(ByVal qTrusteeCode As String) As aaDORDAVIOTrusteeEmailCalsavoRow
                ' Find searches the primary key that Constraint1 sets on qTrusteeCode and returns
                ' Nothing when no row matches. Matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qTrusteeCode}),aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function

            ''' <summary>
            ''' The base Clone copies the structure but not the rows. InitVars then points the
            ''' column fields at the clone's own columns, so its accessors never refer back to this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOTrusteeEmailCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOTrusteeEmailCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' The base class calls this when it needs a blank table of the same kind, so Clone and
            ''' Copy produce this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOTrusteeEmailCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Rebinds each column field by name. A name missing from Columns leaves that field
            ''' Nothing rather than raising an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub InitVars()
                Me.columnqTrusteeCode = MyBase.Columns("qTrusteeCode")
                Me.columnTrusteeName = MyBase.Columns("TrusteeName")
                Me.columnTrusteeDesc = MyBase.Columns("TrusteeDesc")
                Me.columnTrusteeEmail = MyBase.Columns("TrusteeEmail")
                Me.columnRecipients = MyBase.Columns("Recipients")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            ''' <summary>
            ''' Column order here fixes the positions used by ItemArray in the Add overload. The
            ''' code column is limited to 15 characters, the name to 50 and KeyInBy to 20. The other
            ''' text columns get much larger limits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Private Sub InitClass()
                Me.columnqTrusteeCode = New Global.System.Data.DataColumn("qTrusteeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrusteeCode)
                Me.columnTrusteeName = New Global.System.Data.DataColumn("TrusteeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeName)
                Me.columnTrusteeDesc = New Global.System.Data.DataColumn("TrusteeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeDesc)
                Me.columnTrusteeEmail = New Global.System.Data.DataColumn("TrusteeEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeEmail)
                Me.columnRecipients = New Global.System.Data.DataColumn("Recipients", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecipients)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes Constraint1 the table's primary key on qTrusteeCode.
                ' FindByqTrusteeCode depends on this key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrusteeCode}, true))
                ' All seven columns reject nulls and none has a default value. A row from
                ' NewaaDORDAVIOTrusteeEmailCalsavoRow must have every column set before it is
                ' added.
                Me.columnqTrusteeCode.AllowDBNull = false
                Me.columnqTrusteeCode.Unique = true
                Me.columnqTrusteeCode.MaxLength = 15
                Me.columnTrusteeName.AllowDBNull = false
                Me.columnTrusteeName.MaxLength = 50
                Me.columnTrusteeDesc.AllowDBNull = false
                Me.columnTrusteeDesc.MaxLength = 1073741823
                Me.columnTrusteeEmail.AllowDBNull = false
                Me.columnTrusteeEmail.MaxLength = 2147483647
                Me.columnRecipients.AllowDBNull = false
                Me.columnRecipients.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub

            ''' <summary>
            ''' Returns a detached row with this table's columns. It joins the table only when
            ''' passed to the Add overload that takes a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function NewaaDORDAVIOTrusteeEmailCalsavoRow() As aaDORDAVIOTrusteeEmailCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function

            ''' <summary>
            ''' Makes every row this table creates an instance of the typed row class. The casts in
            ''' Item, NewRow callers and the event overrides rely on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOTrusteeEmailCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base DataTable which row class this table uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function

            ''' <summary>
            ''' Raised after an add, change or commit is applied. Base listeners run first, then
            ''' typed listeners receive the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanged(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
            End Sub

            ''' <summary>
            ''' Raised before a change is applied. An exception thrown by a listener propagates to
            ''' the code making the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanging(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
            End Sub

            ''' <summary>
            ''' Raised after a row is marked deleted. The row remains in Rows until its changes are
            ''' accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowDeleted(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
            End Sub

            ''' <summary>
            ''' Raised before deletion. Base listeners run first, then typed listeners, with the row
            ''' still in its current state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowDeleting(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
            End Sub

            ''' <summary>
            ''' Detaches the row at once rather than marking it deleted, so no deletion is left for
            ''' a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub RemoveaaDORDAVIOTrusteeEmailCalsavoRow(ByVal row As aaDORDAVIOTrusteeEmailCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
        End Class

    End Class

End Namespace
