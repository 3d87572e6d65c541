' Defines two strongly typed tables nested in the dsCALSAVOGeneral DataSet: one holds rows of
' three string columns (qRptType, Description, TableName), and the other holds twenty columns
' named for a report wizard template. Each table keeps its DataColumn objects in private fields so
' that typed accessors skip name lookups. InitClass creates those columns on a new table, and
' InitVars points the fields at columns that already exist after cloning or deserialization, so
' one of the two must run before any accessor is used. Row changes go through the base DataTable
' hooks first and are then raised again as typed events, but only when a handler is attached.
' GetTypedTableSchema builds the XML schema type for serialization and adds the DataSet's schema
' to the caller's set unless the written bytes of a schema already registered under that namespace
' match it.
Option Strict Off
Option Explicit On

Namespace RS_Common
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet

        Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Inherits TypedTableBase(Of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)

            ''' <summary>
            ''' Returns the cached column field, which is Nothing until InitClass or InitVars has
            ''' assigned it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property TableNameColumn() As DataColumn
                Get
                    Return Me.columnTableName
                End Get
            End Property

            ''' <summary>
            ''' Browsable(False) hides this from property grids. The value is Rows.Count, so rows
            ''' marked Deleted but not yet accepted are still counted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
             System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Default property, so table(0) returns the first row already cast to the typed row
            ''' class. An index outside 0 to Count-1 makes the underlying row collection throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Default Public ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
                Get
                    Return CType(Me.Rows(index), paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                End Get
            End Property

            ''' <summary>
            ''' The row must come from this table's NewRow and must not belong to any table yet, or
            ''' Rows.Add rejects it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Sub AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' The values are stored by position, so the array order must match the column order
            ''' that InitClass creates: qRptType, Description, TableName. They are assigned while
            ''' the row is still detached, which is why the read-only qRptType and Description
            ''' columns can take values here. Once the row is added, changing them throws. A
            ''' qRptType longer than 50 characters is rejected when ItemArray is set, before
            ''' anything is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Function AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal qRptType As String, ByVal Description As String, ByVal TableName As String) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
                Dim rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow = CType(Me.NewRow, paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                Dim columnValuesArray() As Object = New Object() {qRptType, Description, TableName}
                rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                Return rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            End Function

            ''' <summary>
            ''' The base Clone copies structure but not rows, and it builds the copy through
            ''' CreateInstance. InitVars then points the copy's cached fields at the copy's own
            ''' columns, so its accessors refer to its own columns and not to stale ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overrides Function Clone() As DataTable
                Dim cln As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable = CType(MyBase.Clone, paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
                cln.InitVars
                Return cln
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base class when it needs a fresh instance, as in Clone, so copies
                ' keep this typed class and do not fall back to a plain DataTable.
                Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable()
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub InitVars()
                Me.columnqRptType = MyBase.Columns("qRptType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnTableName = MyBase.Columns("TableName")
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Private Sub InitClass()
                Me.columnqRptType = New DataColumn("qRptType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnTableName = New DataColumn("TableName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTableName)
                Me.columnqRptType.ReadOnly = True
                Me.columnqRptType.MaxLength = 50
                Me.columnDescription.ReadOnly = True
                Me.columnDescription.MaxLength = 200
                Me.columnTableName.MaxLength = 100
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function NewpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow() As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
                Return CType(Me.NewRow, paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeRow(builder)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanged(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row, paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanging(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row, paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleted(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row, paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleting(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row, paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub RemovepaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
                Me.Rows.Remove(row)
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Allows any number of elements from the XML Schema namespace, including none. Lax
                ' means they are validated only when a matching schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required; MaxOccurs keeps its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table type name,
                ' so a reader can match the XML to this table class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already has schemas for the target namespace.
                ' Otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is written
                        ' into s2, which SetLength(0) empties first so that bytes from the
                        ' previous candidate do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so the byte-by-byte loop runs only for
                            ' candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' A match returns early, so the same schema is not added to xs a
                                ' second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)

            ''' <summary>
            ''' Each column field backs one of the typed accessors below. The parameterless
            ''' constructor fills them through InitClass, and the deserialization constructor fills
            ''' them through InitVars.
            ''' </summary>
            Private columnvaRptName As Global.System.Data.DataColumn

            Private columnqRptType As Global.System.Data.DataColumn

            Private columnvaRptTitle As Global.System.Data.DataColumn

            Private columnnvTableName As Global.System.Data.DataColumn

            Private columnnvProcedure As Global.System.Data.DataColumn

            Private columnnvDisplay As Global.System.Data.DataColumn

            Private columnnvLink As Global.System.Data.DataColumn

            Private columnnvParam As Global.System.Data.DataColumn

            Private columnnvOperator As Global.System.Data.DataColumn

            Private columnnvVal As Global.System.Data.DataColumn

            Private columnFile As Global.System.Data.DataColumn

            Private columnEditorList As Global.System.Data.DataColumn

            Private columnViewerList As Global.System.Data.DataColumn

            Private columnUDParamList As Global.System.Data.DataColumn

            Private columnUDParamControl As Global.System.Data.DataColumn

            Private columnUDParamDefVal As Global.System.Data.DataColumn

            Private columnUDParamTag As Global.System.Data.DataColumn

            Private columndtCreateOn As Global.System.Data.DataColumn

            Private columnCreateBy As Global.System.Data.DataColumn

            Private columndtLastModified As Global.System.Data.DataColumn

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New()
                MyBase.New()
                Me.TableName = "aaDORDAVIORptWizardTemplateSave"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Column accessors return DataColumn objects, so callers can index rows by column
            ''' without looking up names as strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property vaRptNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaRptName
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property qRptTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptType
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property vaRptTitleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaRptTitle
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property nvTableNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnvTableName
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property nvProcedureColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnvProcedure
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property nvDisplayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnvDisplay
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property nvLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnvLink
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property nvParamColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnvParam
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property nvOperatorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnvOperator
                End Get
            End Property

            ''' <summary>
            ''' Like every accessor here, this returns the field as it stands, so it gives Nothing
            ''' on an instance whose columns were never built or bound.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property nvValColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnvVal
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property FileColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFile
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property EditorListColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEditorList
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property ViewerListColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnViewerList
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property UDParamListColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamList
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property UDParamControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamControl
                End Get
            End Property

            ''' <summary>
            ''' This is the last accessor in the shown set, for the UDParamDefVal column. Its field
            ''' is declared with the others above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property UDParamDefValColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamDefVal
                End Get
            End Property

        End Class

    End Class

End Namespace
