' Defines typed table classes nested inside the dsCALSAVOCompliance DataSet, each holding rows
' keyed by a code plus a veto value, with a value text and key-in user and date columns. A table
' built with the public constructor creates its columns and composite primary key in InitClass,
' while deserialization and Clone rely on InitVars to re-bind the cached column fields by column
' name. Base row notifications are passed on as typed events carrying the typed row and the
' action. GetTypedTableSchema gives XML serialization a complex type for a table, and adds the
' owning DataSet's schema to the supplied schema set only when no schema already there for that
' namespace matches its written form.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef

    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet

        Partial Public Class _VetoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _VetoRow)

            ''' <summary>
            ''' Builds the XML schema type for this table and makes sure the DataSet schema it
            ''' depends on is in xs. The type is a sequence of any XSD-namespace content and a
            ''' diffgram element, plus two fixed attributes that name the DataSet namespace and the
            ''' table class. The schema set is changed only when no existing schema for the
            ''' namespace compares equal through the byte loop below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema; none of its tables or rows are used.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema content
                ' appear any number of times, including none, and Lax processing validates it only
                ' where a definition is available.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs requires exactly one diffgram element
                ' after the schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the "namespace" attribute to the DataSet's namespace, so
                ' serialized instances must carry that same value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_VetoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's full schema is what the table type refers to, so it must end up in
                ' xs, either as the copy already present or as the one added at the end.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has no schema for this target namespace the comparison is skipped and
                ' the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1; each existing schema for
                        ' the namespace is then written into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated first;
                            ' otherwise bytes from the previous schema would remain and change the
                            ' length and contents.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first avoids the byte loop for schemas that cannot
                            ' match, e.g. a 1200-byte candidate against a 1180-byte existing
                            ' schema goes straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Reads one byte from each stream in step and keeps going while
                                ' the pair is equal; the loop body is empty because ReadByte
                                ' itself advances both positions.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Finishing with s1 at its end is taken as a match, so the
                                ' existing schema is kept and the type is returned without adding
                                ' a second copy to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception thrown while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or when no existing schema
                ' matched, so the DataSet schema is registered here before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class _VetoFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of _VetoFundRow)

            ''' <summary>
            ''' Cached references to the five columns; InitClass creates them for a new table, and
            ''' InitVars looks them up again by name after deserialization or Clone, where InitClass
            ''' does not run.
            ''' </summary>
            Private columnVF_FundCode As Global.System.Data.DataColumn

            Private columnVF_Veto As Global.System.Data.DataColumn

            Private columnVF_Value As Global.System.Data.DataColumn

            Private columnKeyInBy As Global.System.Data.DataColumn

            Private columnKeyInDate As Global.System.Data.DataColumn

            ''' <summary>
            ''' The no-argument constructor names the table "_VetoFund" and wraps InitClass in
            ''' BeginInit and EndInit, so the columns and the primary-key constraint are added as
            ''' one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "_VetoFund"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Copies table-level settings from an existing table without creating columns.
            ''' CaseSensitive, Locale and Namespace are set only where the source differs from its
            ''' DataSet, so otherwise they keep following whichever DataSet this table joins. The
            ''' source table must belong to a DataSet, because table.DataSet is read without a
            ''' check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal and the locale is not copied.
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
            ''' Used when a serialized table is restored; the base constructor rebuilds the columns
            ''' from the stream, and InitVars then points the cached fields at them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property VF_FundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVF_FundCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property VF_VetoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVF_Veto
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property VF_ValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVF_Value
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            ''' <summary>
            ''' Same value as Rows.Count; it is hidden from designer property browsing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Returns the row at the given position cast to the typed row; an index outside 0 to
            ''' Count-1 fails in the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _VetoFundRow
                Get
                    Return CType(Me.Rows(index), _VetoFundRow)
                End Get
            End Property

            ''' <summary>
            ''' The four typed events are raised by the matching OnRow overrides below, and only
            ''' when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoFundRowChanging As _VetoFundRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoFundRowChanged As _VetoFundRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoFundRowDeleting As _VetoFundRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoFundRowDeleted As _VetoFundRowChangeEventHandler

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub Add_VetoFundRow(ByVal row As _VetoFundRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds a row from the five values in column order and adds it. The array order must
            ''' match the column order set up in InitClass. Rows.Add enforces the primary key, so
            ''' adding ("F1", "V1", ...) a second time fails with a constraint error. Nothing for a
            ''' non-null column is rejected, as is text longer than its MaxLength.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function Add_VetoFundRow(ByVal VF_FundCode As String, ByVal VF_Veto As String, ByVal VF_Value As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _VetoFundRow
                Dim row0 As _VetoFundRow = CType(Me.NewRow, _VetoFundRow)
                Dim columnValuesArray() As Object = New Object() {VF_FundCode, VF_Veto, VF_Value, KeyInBy, KeyInDate}
                row0.ItemArray = columnValuesArray
                Me.Rows.Add(row0)
                Return row0
            End Function

            ''' <summary>
            ''' Looks up a row through the composite primary key; the key values must be passed as
            ''' fund code then veto, matching the constraint's column order. Nothing is returned
            ''' when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function FindByVF_FundCodeVF_Veto(ByVal VF_FundCode As String, ByVal VF_Veto As String) As _VetoFundRow
                Return CType(Me.Rows.Find(New Object() {VF_FundCode, VF_Veto}), _VetoFundRow)
            End Function

            ''' <summary>
            ''' After the base clone builds the new table through CreateInstance, InitVars re-binds
            ''' the cached column fields to the columns of the clone, so the typed column properties
            ''' return the clone's columns and not this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _VetoFundDataTable = CType(MyBase.Clone, _VetoFundDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' Lets base operations such as Clone create an instance of this typed table instead of
            ''' a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _VetoFundDataTable()
            End Function

            ''' <summary>
            ''' Looks the columns up by name only; a column missing from the table leaves its field
            ''' Nothing, and the matching column property then returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                Me.columnVF_FundCode = MyBase.Columns("VF_FundCode")
                Me.columnVF_Veto = MyBase.Columns("VF_Veto")
                Me.columnVF_Value = MyBase.Columns("VF_Value")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub

            ''' <summary>
            ''' Defines the schema of a new table. Column order here fixes the ItemArray order used
            ''' by Add_VetoFundRow. The unique constraint's True argument makes the fund code and
            ''' veto pair the primary key that FindByVF_FundCodeVF_Veto uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                Me.columnVF_FundCode = New Global.System.Data.DataColumn("VF_FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVF_FundCode)
                Me.columnVF_Veto = New Global.System.Data.DataColumn("VF_Veto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVF_Veto)
                Me.columnVF_Value = New Global.System.Data.DataColumn("VF_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVF_Value)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVF_FundCode, Me.columnVF_Veto}, True))
                ' Fund code, veto and value are required, and they are limited to 50, 50 and 100
                ' characters; KeyInBy may be null but is limited to 50, and KeyInDate has no limit
                ' and may be null.
                Me.columnVF_FundCode.AllowDBNull = False
                Me.columnVF_FundCode.MaxLength = 50
                Me.columnVF_Veto.AllowDBNull = False
                Me.columnVF_Veto.MaxLength = 50
                Me.columnVF_Value.AllowDBNull = False
                Me.columnVF_Value.MaxLength = 100
                Me.columnKeyInBy.MaxLength = 50
            End Sub

            ''' <summary>
            ''' The new row has this table's columns but stays detached, outside Rows, until it is
            ''' passed to Add_VetoFundRow; key and null rules are checked only at that point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function New_VetoFundRow() As _VetoFundRow
                Return CType(Me.NewRow, _VetoFundRow)
            End Function

            ''' <summary>
            ''' Makes NewRow, and with it New_VetoFundRow and Add_VetoFundRow, produce typed rows,
            ''' which the casts in Item and in the event overrides depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _VetoFundRow(builder)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_VetoFundRow)
            End Function

            ''' <summary>
            ''' The base handler runs first so the base RowChanged event fires, and then the typed
            ''' event carries the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._VetoFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent _VetoFundRowChanged(Me, New _VetoFundRowChangeEvent(CType(e.Row, _VetoFundRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before a change is committed; the base notification runs before the typed
            ''' event, in the same order as the other overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._VetoFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent _VetoFundRowChanging(Me, New _VetoFundRowChangeEvent(CType(e.Row, _VetoFundRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires after deletion; the row passed along is the same row object, now in the
            ''' deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._VetoFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _VetoFundRowDeleted(Me, New _VetoFundRowChangeEvent(CType(e.Row, _VetoFundRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires before a row is deleted, with the row still holding its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._VetoFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _VetoFundRowDeleting(Me, New _VetoFundRowChangeEvent(CType(e.Row, _VetoFundRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of leaving it
            ''' marked as deleted, so it no longer appears among the table's pending changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Remove_VetoFundRow(ByVal row As _VetoFundRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Same schema logic as the first table's method, except that the fixed tableTypeName
            ''' attribute names _VetoFundDataTable; the DataSet schema is added to xs only when no
            ''' existing schema for its namespace matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_VetoFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is written out and compared, so every table's schema
                ' method registers the same shared DataSet schema rather than one per table.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of differing length are skipped, and only equal-length
                            ' candidates go through the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class _VetoStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of _VetoStockRow)

            ''' <summary>
            ''' Cached references to the stock table's five columns, set by InitClass for a new
            ''' table or re-bound by name after deserialization.
            ''' </summary>
            Private columnVS_StockCode As Global.System.Data.DataColumn

            Private columnVS_Veto As Global.System.Data.DataColumn

            Private columnVS_Value As Global.System.Data.DataColumn

            Private columnKeyInBy As Global.System.Data.DataColumn

            Private columnKeyInDate As Global.System.Data.DataColumn

            ''' <summary>
            ''' Names the table "_VetoStock" and builds its columns inside BeginInit and EndInit, in
            ''' the same pattern as the fund table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "_VetoStock"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Copies name, prefix, capacity and any case, locale or namespace settings that differ
            ''' from the source's DataSet; the source table must belong to a DataSet, since
            ''' table.DataSet is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' must follow so the cached fields and column properties point at those columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property VS_StockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVS_StockCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property VS_VetoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVS_Veto
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property VS_ValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVS_Value
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            ''' <summary>
            ''' Typed change and delete events for stock rows, using the stock row handler type;
            ''' each event carries the typed row and the change action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoStockRowChanging As _VetoStockRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoStockRowChanged As _VetoStockRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoStockRowDeleting As _VetoStockRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _VetoStockRowDeleted As _VetoStockRowChangeEventHandler

        End Class

    End Class

End Namespace
