' Defines typed ADO.NET tables inside a typed DataSet partial class: one mapping import file
' groups to their mapping, status, type and audit fields, and one for messages. Rows are created
' through NewRow, which the framework routes to NewRowFromBuilder, so every row is a typed row.
' InitClass builds the columns and constraints, while InitVars re-binds the column fields to the
' columns the table actually holds after cloning or deserialization. Row notifications pass
' through the On overrides, which call the base first and then raise the typed events only when a
' handler is attached. GetTypedTableSchema supplies the XML schema type for serialization and adds
' the dataset schema to the caller's schema set only if no byte-identical copy is already there.
Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrnImportFileMapDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrnImportFileMapRow)

        ''' <summary>
        ''' Raised from OnRowChanging before a change to a row of this table is committed; an
        ''' exception thrown by a handler propagates to the code that made the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event TrnImportFileMapRowChanging As TrnImportFileMapRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged after a change has been applied, with the row cast to the typed
        ''' row class and the action taken.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event TrnImportFileMapRowChanged As TrnImportFileMapRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting while the row's values can still be read, before the deletion
        ''' is carried out.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event TrnImportFileMapRowDeleting As TrnImportFileMapRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted after deletion; the row's current values are no longer readable
        ''' at that point, only its original ones.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event TrnImportFileMapRowDeleted As TrnImportFileMapRowChangeEventHandler

        ''' <summary>
        ''' Attaches a detached row, normally one from NewTrnImportFileMapRow; a row already in a
        ''' table or created by another table is rejected by the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddTrnImportFileMapRow(ByVal row As TrnImportFileMapRow)
            ' Adding checks the primary key on ImportFileGroup and the non-null rules, so a
            ' duplicate group or a missing required value throws here.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddTrnImportFileMapRow(ByVal ImpFileGroupMapping As String, ByVal ImportFileGroup As String, ByVal Status As String, ByVal ImportFileType As String, ByVal Cre_ID As String, ByVal Ame_ID As String, ByVal DateCreate As Date, ByVal DateUpdate As String) As TrnImportFileMapRow
            Dim rowTrnImportFileMapRow As TrnImportFileMapRow = CType(Me.NewRow, TrnImportFileMapRow)
            ' The array order must match the column order in InitClass exactly, because ItemArray
            ' assigns by position; swapping two arguments here would silently store values in the
            ' wrong columns.
            Dim columnValuesArray() As Object = New Object() {ImpFileGroupMapping, ImportFileGroup, Status, ImportFileType, Cre_ID, Ame_ID, DateCreate, DateUpdate}
            ' Setting ItemArray enforces each column's MaxLength of 50, so an over-long string
            ' throws before the row is added.
            rowTrnImportFileMapRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrnImportFileMapRow)
            Return rowTrnImportFileMapRow
        End Function

        ''' <summary>
        ''' Looks up a row by its primary key. Returns Nothing when no row has that ImportFileGroup;
        ''' the lookup works only because InitClass makes ImportFileGroup the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByImportFileGroup(ByVal ImportFileGroup As String) As TrnImportFileMapRow
            Return CType(Me.Rows.Find(New Object() {ImportFileGroup}), TrnImportFileMapRow)
        End Function

        ''' <summary>
        ''' Clones the schema without rows. The base Clone creates the new table through
        ''' CreateInstance and copies the columns into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrnImportFileMapDataTable = CType(MyBase.Clone, TrnImportFileMapDataTable)
            ' Without this the clone's typed column fields would stay unset, since the base copies
            ' columns but not the fields of this class that point at them.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrnImportFileMapDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnImpFileGroupMapping = MyBase.Columns("ImpFileGroupMapping")
            Me.columnImportFileGroup = MyBase.Columns("ImportFileGroup")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnImportFileType = MyBase.Columns("ImportFileType")
            Me.columnCre_ID = MyBase.Columns("Cre_ID")
            Me.columnAme_ID = MyBase.Columns("Ame_ID")
            Me.columnDateCreate = MyBase.Columns("DateCreate")
            Me.columnDateUpdate = MyBase.Columns("DateUpdate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnImpFileGroupMapping = New Global.System.Data.DataColumn("ImpFileGroupMapping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpFileGroupMapping)
            Me.columnImportFileGroup = New Global.System.Data.DataColumn("ImportFileGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportFileGroup)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnImportFileType = New Global.System.Data.DataColumn("ImportFileType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportFileType)
            Me.columnCre_ID = New Global.System.Data.DataColumn("Cre_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCre_ID)
            Me.columnAme_ID = New Global.System.Data.DataColumn("Ame_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAme_ID)
            Me.columnDateCreate = New Global.System.Data.DataColumn("DateCreate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreate)
            Me.columnDateUpdate = New Global.System.Data.DataColumn("DateUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateUpdate)
            ' The last argument marks this unique constraint as the primary key, which is what
            ' FindByImportFileGroup and the duplicate check on add depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnImportFileGroup}, true))
            ' Every column is required; a row added with any value left as DBNull fails with a
            ' no-null exception.
            Me.columnImpFileGroupMapping.AllowDBNull = false
            Me.columnImpFileGroupMapping.MaxLength = 50
            Me.columnImportFileGroup.AllowDBNull = false
            ' Enforces uniqueness on the column itself as well, so editing ImportFileGroup of an
            ' existing row to a value already present throws.
            Me.columnImportFileGroup.Unique = true
            Me.columnImportFileGroup.MaxLength = 50
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 50
            Me.columnImportFileType.AllowDBNull = false
            Me.columnImportFileType.MaxLength = 50
            Me.columnCre_ID.AllowDBNull = false
            Me.columnCre_ID.MaxLength = 50
            Me.columnAme_ID.AllowDBNull = false
            Me.columnAme_ID.MaxLength = 50
            ' DateCreate gets no MaxLength because it is a Date column; the limit applies only to
            ' string columns.
            Me.columnDateCreate.AllowDBNull = false
            Me.columnDateUpdate.AllowDBNull = false
            Me.columnDateUpdate.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewTrnImportFileMapRow() As TrnImportFileMapRow
            Return CType(Me.NewRow, TrnImportFileMapRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrnImportFileMapRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrnImportFileMapRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing field so that no typed event argument is allocated when
            ' nothing is subscribed.
            If (Not (Me.TrnImportFileMapRowChangedEvent) Is Nothing) Then
                RaiseEvent TrnImportFileMapRowChanged(Me, New TrnImportFileMapRowChangeEvent(CType(e.Row, TrnImportFileMapRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrnImportFileMapRowChangingEvent) Is Nothing) Then
                RaiseEvent TrnImportFileMapRowChanging(Me, New TrnImportFileMapRowChangeEvent(CType(e.Row, TrnImportFileMapRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrnImportFileMapRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrnImportFileMapRowDeleted(Me, New TrnImportFileMapRowChangeEvent(CType(e.Row, TrnImportFileMapRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrnImportFileMapRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrnImportFileMapRowDeleting(Me, New TrnImportFileMapRowChangeEvent(CType(e.Row, TrnImportFileMapRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveTrnImportFileMapRow(ByVal row As TrnImportFileMapRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded inline schema elements may precede the data.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of one, so exactly one diffgram element is
            ' expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TrnImportFileMapDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Takes the full dataset schema so it can be registered in the shared set under its
            ' target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for that namespace does a comparison pay
            ' off; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once; each candidate in the set is then
                    ' written to s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so each candidate is written from the start rather than
                        ' appended after the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths cannot be identical, so the byte loop is skipped. For
                        ' example, 1200 bytes against 1187 bytes moves straight to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first differing byte; a mismatch still advances s1 past that byte,
                            ' so Position is then short of Length.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end means every byte matched, so an identical schema is
                            ' already registered and the type is returned without adding a second
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no identical copy exists, including when a different schema shares the
            ' same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class TrnMessageDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrnMessageRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TrnMessage"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' dataset's, so values the source merely inherited are left to follow whichever
            ' dataset this table joins.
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Exposes the column objects themselves, for use in expressions, sorting or lookups by
        ''' column instead of by name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Message_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessage_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Message_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessage_Type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Message_ContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessage_Content
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Payment_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Payment_Gateway_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment_Gateway_Code
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Reference_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Created_ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_By
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Created_AtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_At
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Created_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_IP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Update_ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdate_By
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Update_AtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdate_At
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Update_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdate_IP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrnMessageRow
            Get
                Return CType(Me.Rows(index), TrnMessageRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed notification raised before a message row change is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event TrnMessageRowChanging As TrnMessageRowChangeEventHandler

        ''' <summary>
        ''' Typed notification raised after a message row change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event TrnMessageRowChanged As TrnMessageRowChangeEventHandler

    End Class

End Class
End Namespace
