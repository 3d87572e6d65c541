' Defines typed DataTable classes for a DataSet: the end of one table that relays row deletions
' and publishes its XML schema, a complete three-column table keyed on qRptType, and the start of
' a third table with its columns and row events. Each constructor names the table and builds its
' columns inside InitClass, while InitVars rebinds the cached column fields whenever columns come
' from somewhere else, such as deserialization or Clone. The On... overrides let the base
' DataTable finish first, then raise the matching typed event only when a handler is attached,
' casting the row to the table's typed row class. The first two tables each supply
' GetTypedTableSchema for XML serialization; it adds the DataSet's schema to the caller's set
' unless a byte-identical copy is already present.
Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' Calls the base handler first, so subscribers to the plain DataTable RowDeleted event
            ''' run before the typed event. By this point the row has been deleted, so a handler
            ''' should read its original values rather than its current ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' In Visual Basic an event's hidden backing delegate field is Nothing while no
                ' handler is attached; checking it avoids creating an event-argument object that
                ' nobody would receive.
                If (Not (Me._ReportWizardTreeRowDeletedEvent) Is Nothing) Then
                    ' The cast assumes every row in this table is a _ReportWizardTreeRow; a row of
                    ' any other type would throw InvalidCastException here.
                    RaiseEvent _ReportWizardTreeRowDeleted(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted; an exception thrown by a handler propagates
            ''' out of the Delete call that started it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._ReportWizardTreeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleting(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of leaving it in
            ''' the Deleted state, so no delete is tracked for a later update; use the row's Delete
            ''' method when the removal must be saved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XmlSerializer uses for this table: a sequence of any
            ''' number of XML Schema elements (the inline schema), followed by one required diffgram
            ''' element holding the data, plus two fixed attributes naming the DataSet namespace and
            ''' this table class. As a side effect it makes sure the DataSet's schema is in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema; none of its data is used.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' Lax processing validates elements only where a declaration is available and lets
                ' everything else through, so an inline schema of any shape is accepted.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' XmlSchemaParticle represents an unbounded MaxOccurs with Decimal.MaxValue.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 means the diffgram element must
                ' appear exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values let a reader map the serialized element back to this
                ' DataSet namespace and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_ReportWizardTreeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema of the whole DataSet, not only this table; the block below
                ' keeps the same schema from being added to xs twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds at least one schema for this
                ' target namespace; otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once into s1, and each candidate schema from xs is
                        ' then written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated first;
                            ' otherwise bytes left from a longer earlier schema would remain after
                            ' the new write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot match, so the byte loop is skipped; for
                            ' example, an existing schema of 1180 bytes is never compared byte by
                            ' byte with one of 1200 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop body is intentional: the condition itself reads
                                ' one byte from each stream and stops at the first unequal pair or
                                ' once s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When reading stopped at the end of s1, the candidate is treated
                                ' as the same schema; the type is returned without adding dsSchema
                                ' again, and Finally still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit from Try, whether by a match, by
                        ' the loop running out of candidates, or by an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in xs matched, including the case where xs had nothing
                ' for this namespace at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIORptTypeCALSAVODataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptTypeCALSAVORow)
            
            ''' <summary>
            ''' Cached column references, set by InitClass when the table is built and by InitVars
            ''' when the columns already exist; the column properties return them without looking up
            ''' a name.
            ''' </summary>
            Private columnqRptType As Global.System.Data.DataColumn
            
            Private columnvaDesc As Global.System.Data.DataColumn
            
            Private columnvaAssociate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, the DataTable's initialization
            ''' bracket, so the columns and the key constraint are created together before the table
            ''' is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptTypeCALSAVO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table without copying any columns.
            ''' CaseSensitive, Locale and Namespace are set only when they differ from the owning
            ''' DataSet's values, so a table that inherits them keeps following its DataSet.
            ''' table.DataSet must not be Nothing, because all three comparisons read it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString rather than by
                ' reference.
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
            ''' The base constructor restores the columns from the serialized data, so only InitVars
            ''' runs here; calling InitClass would try to add columns whose names already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaAssociateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaAssociate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids; the value is read live from Rows,
            ''' so deleted rows that have not yet been accepted are still counted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An index outside 0 to Count - 1 throws from Rows; the cast holds because
            ''' NewRowFromBuilder creates every row of this table as the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptTypeCALSAVORow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptTypeCALSAVORow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the matching On... overrides below, each only
            ''' after the base DataTable event has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowChanging As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowChanged As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowDeleting As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowDeleted As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewaaDORDAVIORptTypeCALSAVORow and must not already belong
            ''' to a table; a duplicate qRptType makes Rows.Add throw ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptTypeCALSAVORow(ByVal row As aaDORDAVIORptTypeCALSAVORow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed in column order qRptType, vaDesc, vaAssociate. A string longer
            ''' than a column's MaxLength is rejected when ItemArray is set, and a duplicate or
            ''' missing qRptType is rejected by Rows.Add, so the row is returned only once it is in
            ''' the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptTypeCALSAVORow(ByVal qRptType As String, ByVal vaDesc As String, ByVal vaAssociate As String) As aaDORDAVIORptTypeCALSAVORow
                Dim rowaaDORDAVIORptTypeCALSAVORow As aaDORDAVIORptTypeCALSAVORow = CType(Me.NewRow,aaDORDAVIORptTypeCALSAVORow)
                Dim columnValuesArray() As Object = New Object() {qRptType, vaDesc, vaAssociate}
                rowaaDORDAVIORptTypeCALSAVORow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptTypeCALSAVORow)
                Return rowaaDORDAVIORptTypeCALSAVORow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key, which InitClass sets up through Constraint1. The
            ''' method returns Nothing when no row has this qRptType, and string matching follows
            ''' the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptType(ByVal qRptType As String) As aaDORDAVIORptTypeCALSAVORow
                Return CType(Me.Rows.Find(New Object() {qRptType}),aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure but no rows into a new instance made by
            ''' CreateInstance; InitVars then points the cached fields at the columns that the clone
            ''' actually holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIORptTypeCALSAVODataTable = CType(MyBase.Clone,aaDORDAVIORptTypeCALSAVODataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this method, so they produce this typed class instead
            ''' of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIORptTypeCALSAVODataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name; a name that is not in Columns leaves its field as
            ''' Nothing, and the matching column property would then return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRptType = MyBase.Columns("qRptType")
                Me.columnvaDesc = MyBase.Columns("vaDesc")
                Me.columnvaAssociate = MyBase.Columns("vaAssociate")
            End Sub
            
            ''' <summary>
            ''' Builds the three string columns, then the key and length rules. All three columns
            ''' reject DBNull, so every row needs all three values before Rows.Add accepts it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRptType = New Global.System.Data.DataColumn("qRptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnvaDesc = New Global.System.Data.DataColumn("vaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                Me.columnvaAssociate = New Global.System.Data.DataColumn("vaAssociate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaAssociate)
                ' The final True makes Constraint1 the primary key, which is what FindByqRptType
                ' depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptType}, true))
                Me.columnqRptType.AllowDBNull = false
                Me.columnqRptType.Unique = true
                ' MaxLength counts characters: a qRptType of 51 characters is rejected, and so is
                ' a vaDesc of 201.
                Me.columnqRptType.MaxLength = 50
                Me.columnvaDesc.AllowDBNull = false
                Me.columnvaDesc.MaxLength = 200
                Me.columnvaAssociate.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so vaAssociate has no practical length limit.
                Me.columnvaAssociate.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' The new row is detached: it takes part in no constraint or event until it is passed
            ''' to AddaaDORDAVIORptTypeCALSAVORow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptTypeCALSAVORow() As aaDORDAVIORptTypeCALSAVORow
                Return CType(Me.NewRow,aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow create the typed row. The casts in Item, AddaaDORDAVIORptTypeCALSAVORow and the
            ''' row event overrides depend on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIORptTypeCALSAVORow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it creates row arrays, so the arrays it
            ''' returns, for example from Select, hold the typed rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            ''' <summary>
            ''' e.Action tells handlers what happened to the row, for example an add, a change or a
            ''' commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowChanged(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied; an exception from a typed handler propagates to
            ''' the code that changed the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowChanging(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the row has been deleted; as with the first table, the typed event
            ''' follows the base event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowDeleted(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, so handlers still see its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowDeleting(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Like Remove_ReportWizardTreeRow, this removes the row outright, so no deletion is
            ''' recorded for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptTypeCALSAVORow(ByVal row As aaDORDAVIORptTypeCALSAVORow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSerializer finds this method through the XmlSchemaProviderAttribute on the class.
            ''' It builds the same shape of type as the first table's version and differs only in
            ''' the fixed tableTypeName value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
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
                ' Reads the namespace of a freshly built DataSet, not of the instance that owns
                ' this table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptTypeCALSAVODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Only schemas already in xs under the same target namespace are candidates for
                ' the byte comparison that follows.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write so that every comparison starts
                            ' from an empty buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A match means xs already holds this schema, so the method
                                ' returns without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema so that the type returned below can be resolved within
                ' xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            
            ''' <summary>
            ''' Column references for this table's three columns; the column names Description and
            ''' TableName differ from those of the previous table.
            ''' </summary>
            Private columnqRptType As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnTableName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table and builds its columns between BeginInit and EndInit, following the
            ''' same pattern as the previous table's default constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIORptTypeSelectByAssociateByRptType"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events; each passes a
            ''' paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler the row and its
            ''' action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanging As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanged As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleting As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleted As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
