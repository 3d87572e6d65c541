' Defines two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet, each
' handing out typed row objects instead of plain DataRow. The first table builds a four-column
' schema in InitClass with qRptGrp2ID as a unique, non-null primary key, and caches each
' DataColumn in a field. Constructors, deserialization and Clone all end by binding those fields
' to real columns, either directly or through InitVars by column name. Base row events are
' re-raised as typed events carrying the typed row and the same action. GetTypedTableSchema
' supplies the XML schema type and adds the DataSet's schema to the caller's set unless a stored
' schema compares equal byte by byte.
Namespace RS_CALSAVOCommon

    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Typed table over aaDORDAVIOFinGrouping2CalsavoRow; the XmlSchemaProvider attribute sends
        ''' XML serialization to the shared GetTypedTableSchema method for this class's schema type.
        ''' </summary>
        <Global.System.Serializable(),
        Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Public Class aaDORDAVIOFinGrouping2CalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFinGrouping2CalsavoRow)

            ''' <summary>
            ''' These column fields are filled by InitClass on construction and re-read by name in
            ''' InitVars, so a column renamed in one place must be renamed in the other or the field
            ''' becomes Nothing.
            ''' </summary>
            Private columnqRptGrp2ID As Global.System.Data.DataColumn

            Private columnRptGrp2Desc As Global.System.Data.DataColumn

            Private columnKeyInDate As Global.System.Data.DataColumn

            Private columnKeyInBy As Global.System.Data.DataColumn

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New()
                MyBase.New()
                Me.TableName = "aaDORDAVIOFinGrouping2Calsavo"
                ' InitClass runs between BeginInit and EndInit, so columns and the primary-key
                ' constraint are set up as one initialization batch before the table is used.
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table but adds no columns; the
                ' caller must bind columns itself.
                MyBase.New()
                Me.TableName = table.TableName
                ' Each setting is copied only where the source differs from its DataSet, so values
                ' inherited from the DataSet stay inherited; table must belong to a DataSet
                ' because every comparison reads table.DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, e.g. a table in en-US inside a DataSet in
                ' de-DE gets its own Locale, while matching names leave it inherited.
                If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' must run afterwards to point the cached fields at those restored columns;
                ' skipped, every column property returns Nothing.
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property qRptGrp2IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached key column, which the unique constraint and
                    ' FindByqRptGrp2ID are built on.
                    Return Me.columnqRptGrp2ID
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property RptGrp2DescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp2Desc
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

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
    Global.System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same as Rows.Count; Browsable(False) keeps it out of designer property
                    ' lists.
                    Return Me.Rows.Count
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping2CalsavoRow
                Get
                    ' An out-of-range index throws from Rows; the cast holds because this table
                    ' creates its rows through NewRowFromBuilder.
                    Return CType(Me.Rows(index), aaDORDAVIOFinGrouping2CalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
            ''' events, raised from the On... overrides further down.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOFinGrouping2CalsavoRowChanging As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOFinGrouping2CalsavoRowChanged As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOFinGrouping2CalsavoRowDeleting As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event aaDORDAVIOFinGrouping2CalsavoRowDeleted As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Sub AddaaDORDAVIOFinGrouping2CalsavoRow(ByVal row As aaDORDAVIOFinGrouping2CalsavoRow)
                ' Adding enforces the rules set in InitClass, so a duplicate or missing
                ' qRptGrp2ID, or a null in any column, throws here and the row stays detached.
                Me.Rows.Add(row)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Function AddaaDORDAVIOFinGrouping2CalsavoRow(ByVal qRptGrp2ID As String, ByVal RptGrp2Desc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinGrouping2CalsavoRow
                Dim rowaaDORDAVIOFinGrouping2CalsavoRow As aaDORDAVIOFinGrouping2CalsavoRow = CType(Me.NewRow, aaDORDAVIOFinGrouping2CalsavoRow)
                ' Values must follow the column order that InitClass adds: qRptGrp2ID,
                ' RptGrp2Desc, KeyInDate, KeyInBy; reordering columns would misplace them. Length
                ' limits are checked when ItemArray is set, so an 11-character key fails before
                ' the row is added.
                Dim columnValuesArray() As Object = New Object() {qRptGrp2ID, RptGrp2Desc, KeyInDate, KeyInBy}
                rowaaDORDAVIOFinGrouping2CalsavoRow.ItemArray = columnValuesArray
                ' Uniqueness is checked at this point, e.g. adding key "A1" twice throws on the
                ' second call.
                Me.Rows.Add(rowaaDORDAVIOFinGrouping2CalsavoRow)
                Return rowaaDORDAVIOFinGrouping2CalsavoRow
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function FindByqRptGrp2ID(ByVal qRptGrp2ID As String) As aaDORDAVIOFinGrouping2CalsavoRow
                ' Rows.Find searches the primary key, which is qRptGrp2ID because InitClass marks
                ' its unique constraint as primary; returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qRptGrp2ID}), aaDORDAVIOFinGrouping2CalsavoRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The clone's columns are not this table's columns, so InitVars re-reads them by
                ' name to bind the clone's cached fields to its own columns; without it the
                ' clone's column properties would be missing or wrong.
                Dim cln As aaDORDAVIOFinGrouping2CalsavoDataTable = CType(MyBase.Clone, aaDORDAVIOFinGrouping2CalsavoDataTable)
                cln.InitVars()
                Return cln
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a fresh instance, such as during
                ' Clone, so copies keep this typed class.
                Return New aaDORDAVIOFinGrouping2CalsavoDataTable()
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub InitVars()
                ' Columns(name) yields Nothing for an unknown name, so these strings must match
                ' the names used in InitClass exactly.
                Me.columnqRptGrp2ID = MyBase.Columns("qRptGrp2ID")
                Me.columnRptGrp2Desc = MyBase.Columns("RptGrp2Desc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Private Sub InitClass()
                ' The order in which columns are added fixes the ItemArray order that the
                ' four-value Add overload relies on.
                Me.columnqRptGrp2ID = New Global.System.Data.DataColumn("qRptGrp2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp2ID)
                Me.columnRptGrp2Desc = New Global.System.Data.DataColumn("RptGrp2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp2Desc)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key, which is what
                ' FindByqRptGrp2ID and Rows.Find search.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptGrp2ID}, True))
                ' All four columns reject DBNull, so every row needs each value before it can be
                ' added; string limits are 10 for the key, 50 for RptGrp2Desc and 20 for KeyInBy.
                Me.columnqRptGrp2ID.AllowDBNull = False
                Me.columnqRptGrp2ID.Unique = True
                Me.columnqRptGrp2ID.MaxLength = 10
                Me.columnRptGrp2Desc.AllowDBNull = False
                Me.columnRptGrp2Desc.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = False
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 20
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function NewaaDORDAVIOFinGrouping2CalsavoRow() As aaDORDAVIOFinGrouping2CalsavoRow
                ' The new row is detached and takes the table's schema. Constraints apply only
                ' when it is passed to AddaaDORDAVIOFinGrouping2CalsavoRow.
                Return CType(Me.NewRow, aaDORDAVIOFinGrouping2CalsavoRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the base table builds passes through here, which is why rows of this
                ' table can be cast to the typed row class.
                Return New aaDORDAVIOFinGrouping2CalsavoRow(builder)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class this table uses.
                Return GetType(aaDORDAVIOFinGrouping2CalsavoRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so plain RowChanged subscribers hear of the change
                ' before typed ones; the typed event fires only when a handler is attached and
                ' wraps the same row and action.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowChanged(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so an exception from a typed handler
                ' propagates out of the change in progress.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowChanging(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is in the Deleted state, so typed handlers should not read its
                ' current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowDeleted(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the delete takes effect, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowDeleting(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub RemoveaaDORDAVIOFinGrouping2CalsavoRow(ByVal row As aaDORDAVIOFinGrouping2CalsavoRow)
                ' Rows.Remove takes the row out of the collection at once instead of leaving it
                ' marked Deleted, so no pending delete remains for a later update.
                Me.Rows.Remove(row)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is any number of XML Schema elements
                ' followed by exactly one diffgram element, with fixed attributes naming the
                ' DataSet namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A temporary DataSet instance supplies both the namespace for the fixed attribute
                ' and the serializable schema added to xs.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema block be absent or
                ' repeated without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFinGrouping2CalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Any schema already stored under the same target namespace is compared with this
                ' DataSet's schema by writing both to memory streams and comparing bytes, so
                ' repeated calls do not add a second copy.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears the previous candidate's bytes so each
                            ' comparison starts from an empty stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only equal-length schemas reach the byte loop; with two 100-byte
                            ' schemas differing at the 5th byte, both ReadByte calls move past it,
                            ' Position stops at 5 instead of 100, and the candidate is skipped.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Position reaching Length means the loop read every byte without
                                ' stopping early, so the stored schema counts as a match and xs is
                                ' left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' Runs whether a match returned early or the loop ran out, so both streams
                        ' are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when no stored schema matched or none exists for the namespace, so the
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        ''' <summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),
        Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Partial Public Class aaDORDAVIOFinGroupingCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFinGroupingCalsavoRow)

            ''' <summary>
            ''' Same construction order as the first table: set the name, then run InitClass between
            ''' BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New()
                MyBase.New()
                Me.TableName = "aaDORDAVIOFinGroupingCalsavo"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table in the same way as the first
                ' table's constructor, including the need for table.DataSet to be set.
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' As in the first table, InitVars must follow the base restore so the cached
                ' column fields point at the deserialized columns.
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property qRptGrpIDColumn() As Global.System.Data.DataColumn
                Get
                    ' The column properties return cached fields, bound by name through InitVars,
                    ' rather than looking columns up on each call.
                    Return Me.columnqRptGrpID
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property RptGrpDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrpDesc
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

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property IslamDescColumn() As Global.System.Data.DataColumn
                Get
                    ' Fifth column of this table; the first table has no counterpart.
                    Return Me.columnIslamDesc
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
            Global.System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same as Rows.Count and likewise hidden from designers.
                    Return Me.Rows.Count
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGroupingCalsavoRow
                Get
                    ' Casts the row at the index to the typed row class; an out-of-range index
                    ' throws from Rows.
                    Return CType(Me.Rows(index), aaDORDAVIOFinGroupingCalsavoRow)
                End Get
            End Property

        End Class

    End Class

End Namespace
