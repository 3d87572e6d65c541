' A typed DataSet holding two strongly typed tables: one keyed by a qTable/qColumn string pair
' carrying an Active flag, and one with eight column fields (ID, EffectiveDate, IDCode, TableName,
' FieldName, Value, KeyInDate, KeyInBy). Each table builds its columns in InitClass when
' constructed fresh, and rebinds its column fields by name in InitVars after cloning or
' deserialization. Rows are created through NewRowFromBuilder, so every row is the typed row
' class. The change and delete overrides call the base first and then re-raise typed events only
' when a handler is attached. GetTypedTableSchema describes the table as an XML schema type and
' adds the dataset schema to the caller's set unless a byte-identical copy is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOGeneralStaticCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOGeneralStaticCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, with the typed row and
            ''' the DataRowAction of the change.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowDeleting As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the base class has marked the row deleted.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowDeleted As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that is already built, typically one from
            ''' NewaaDORDAVIOGeneralStaticCalsavoRow. Rows.Add enforces the table's constraints, so
            ''' a duplicate qTable/qColumn pair or a null in a non-null column throws instead of
            ''' adding.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOGeneralStaticCalsavoRow(ByVal row As aaDORDAVIOGeneralStaticCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOGeneralStaticCalsavoRow(ByVal qTable As String, ByVal qColumn As String, ByVal Active As Boolean) As aaDORDAVIOGeneralStaticCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim rowaaDORDAVIOGeneralStaticCalsavoRow As aaDORDAVIOGeneralStaticCalsavoRow = CType(Me.NewRow,aaDORDAVIOGeneralStaticCalsavoRow)
                ' Values are assigned by position, so the order must match the column order from
                ' InitClass: qTable, qColumn, Active. For example, ("Orders", "Qty", True) fills
                ' those three columns in turn.
                Dim columnValuesArray() As Object = New Object() {qTable, qColumn, Active}
                rowaaDORDAVIOGeneralStaticCalsavoRow.ItemArray = columnValuesArray
                ' The row is attached here, and this is where a ConstraintException appears if
                ' another row already holds the same qTable/qColumn pair.
                Me.Rows.Add(rowaaDORDAVIOGeneralStaticCalsavoRow)
                Return rowaaDORDAVIOGeneralStaticCalsavoRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTableqColumn(ByVal qTable As String, ByVal qColumn As String) As aaDORDAVIOGeneralStaticCalsavoRow
                ' Rows.Find searches the primary key, which InitClass sets to (qTable, qColumn),
                ' so the values must be passed in that order. It returns Nothing when no row
                ' matches.
                Return CType(Me.Rows.Find(New Object() {qTable, qColumn}),aaDORDAVIOGeneralStaticCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into a fresh instance obtained through
                ' CreateInstance, but the typed column fields of that instance are not bound to
                ' the copied columns.
                Dim cln As aaDORDAVIOGeneralStaticCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOGeneralStaticCalsavoDataTable)
                ' Points the clone's column fields at its own columns, so its typed accessors do
                ' not read this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base DataTable whenever it needs an empty table of the same
                ' runtime type, for example during Clone.
                Return New aaDORDAVIOGeneralStaticCalsavoDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name. If a schema lacks the name, the field is left as
                ' Nothing and any accessor that uses it fails later.
                Me.columnqTable = MyBase.Columns("qTable")
                Me.columnqColumn = MyBase.Columns("qColumn")
                Me.columnActive = MyBase.Columns("Active")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes the positional order used by ItemArray in
                ' AddaaDORDAVIOGeneralStaticCalsavoRow.
                Me.columnqTable = New DataColumn("qTable", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTable)
                Me.columnqColumn = New DataColumn("qColumn", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqColumn)
                Me.columnActive = New DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActive)
                ' The True argument makes this unique constraint the table's primary key, which is
                ' what FindByqTableqColumn searches.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTable, Me.columnqColumn}, true))
                Me.columnqTable.AllowDBNull = false
                ' Assigning a string longer than 50 characters to qTable or qColumn throws an
                ' ArgumentException when the value is set.
                Me.columnqTable.MaxLength = 50
                Me.columnqColumn.AllowDBNull = false
                Me.columnqColumn.MaxLength = 50
                Me.columnActive.AllowDBNull = false
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOGeneralStaticCalsavoRow() As aaDORDAVIOGeneralStaticCalsavoRow
                ' The new row is detached: it carries the schema and defaults but is not in Rows
                ' until it is passed to AddaaDORDAVIOGeneralStaticCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOGeneralStaticCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is an aaDORDAVIOGeneralStaticCalsavoRow. The casts in
                ' NewaaDORDAVIOGeneralStaticCalsavoRow and the event handlers depend on this.
                Return New aaDORDAVIOGeneralStaticCalsavoRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type this table holds, for example when it builds
                ' typed row arrays.
                Return GetType(aaDORDAVIOGeneralStaticCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so generic RowChanged listeners see the change before
                ' typed listeners do.
                MyBase.OnRowChanged(e)
                ' The check skips allocating event arguments when no typed handler is attached.
                ' The cast is valid because every row comes from NewRowFromBuilder.
                If (Not (Me.aaDORDAVIOGeneralStaticCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowChanged(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, so an exception thrown by a handler
                ' propagates out of the call that triggered the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOGeneralStaticCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowChanging(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' At this point the row is in the Deleted state, and reading its current column
                ' values throws. Handlers should use e.Action or the original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOGeneralStaticCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowDeleted(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the deletion, while the row's values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOGeneralStaticCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticCalsavoRowDeleting(Me, New aaDORDAVIOGeneralStaticCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOGeneralStaticCalsavoRow(ByVal row As aaDORDAVIOGeneralStaticCalsavoRow)
                ' Rows.Remove deletes the row and removes it at once, so no Deleted row remains
                ' for a later update to see. It throws if the row does not belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that the XML serializer uses for this table: a sequence
                ' of wildcards plus two fixed attributes.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard admits zero or more lax elements from the XML Schema
                ' namespace, which is where an inline schema would appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one lax element from the diffgram
                ' namespace, which carries the row data and change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and the table type name, so a
                ' reader can identify which typed table the XML describes.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOGeneralStaticCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is built once here and either matched against the set or
                ' added to it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when the set already holds schemas for the same
                ' target namespace. Otherwise the schema is simply added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the dataset schema once into s1. Each candidate is serialized
                        ' into s2 in turn and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncates s2 so the previous candidate's bytes do not spill into the
                            ' next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together while the bytes agree, stopping
                                ' at the end of s1 or at the first mismatch. With 3 equal bytes,
                                ' the loop ends with s1.Position equal to 3, which is also
                                ' s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present. Returning here keeps a duplicate out of the
                                ' set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema exists. If a different schema shares the target
                ' namespace, both are now in the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOGeneralStaticHstDataTable
            Inherits TypedTableBase(Of aaDORDAVIOGeneralStaticHstRow)
            
            ''' <summary>
            ''' The column fields are assigned while the table's schema is built or rebound, and are
            ''' exposed read-only through the matching Column properties.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnEffectiveDate As DataColumn
            
            Private columnIDCode As DataColumn
            
            Private columnTableName As DataColumn
            
            Private columnFieldName As DataColumn
            
            Private columnValue As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Creates an empty table with no columns yet.
                MyBase.New
                ' The name is set before the schema is built, so the table is identified by it
                ' from the start.
                Me.TableName = "aaDORDAVIOGeneralStaticHst"
                ' BeginInit and EndInit bracket schema construction, so validation of constraints
                ' and expressions is deferred until EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies naming and sizing settings from an existing table without copying its
                ' columns or rows.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet's setting, so matching values keep following the dataset.
                ' table.DataSet must not be Nothing, because these comparisons read from it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the schema and data from the serialized form.
                ' InitVars then binds the column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDCodeColumn() As DataColumn
                Get
                    Return Me.columnIDCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TableNameColumn() As DataColumn
                Get
                    Return Me.columnTableName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FieldNameColumn() As DataColumn
                Get
                    Return Me.columnFieldName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As DataColumn
                Get
                    Return Me.columnValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state that are still in the
                    ' collection.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGeneralStaticHstRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows(index). The cast holds
                    ' because the table creates only typed rows.
                    Return CType(Me.Rows(index),aaDORDAVIOGeneralStaticHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed Changing, Changed, Deleting and Deleted events follow the same pattern as
            ''' the first table. Each is raised only when a handler is attached.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowChanging As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowChanged As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowDeleting As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticHstRowDeleted As aaDORDAVIOGeneralStaticHstRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOGeneralStaticHstRow(ByVal row As aaDORDAVIOGeneralStaticHstRow)
                ' Rows.Add checks the table's constraints and throws if the row already belongs to
                ' a table.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
