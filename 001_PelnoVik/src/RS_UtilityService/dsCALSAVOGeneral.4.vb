' Strongly typed tables nested in the dsCALSAVOGeneral DataSet: the aaDORDAVIOGrpValidationCalsavo
' table and the aaDORDAVIOSendTrusteeRepCalsavo table. Each table builds its columns and a
' composite primary key in InitClass and keeps references to those columns in private fields.
' InitVars re-binds the fields by column name whenever an instance gets its columns another way,
' such as through Clone or deserialization. Rows come from NewRow, which the base DataTable routes
' through NewRowFromBuilder so that a typed row is returned, and key lookups go through Rows.Find
' on the composite key. GetTypedTableSchema describes the table for XML serialization and adds the
' dataset's schema to the caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOGrpValidationCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOGrpValidationCalsavoRow)
            
            ''' <summary>
            ''' Looks up a single row by its composite primary key through Rows.Find, so the
            ''' arguments must follow the key order set in InitClass: field name first, then group.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function FindByqFieldNameqValidGroup(ByVal qFieldName As String, ByVal qValidGroup As String) As aaDORDAVIOGrpValidationCalsavoRow
                ' Returns Nothing when no row has that exact pair; the CType cast passes Nothing
                ' through unchanged, so callers must test the result before using it.
                Return CType(Me.Rows.Find(New Object() {qFieldName, qValidGroup}),aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a fresh instance obtained from
                ' CreateInstance, which is why this cast succeeds. The copy has its columns, but
                ' its private column fields start unset until InitVars binds them by name.
                Dim cln As aaDORDAVIOGrpValidationCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOGrpValidationCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the derived type is what lets the base table's Clone and Copy produce
                ' this typed table instead of a plain DataTable.
                Return New aaDORDAVIOGrpValidationCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Only looks up columns that already exist and creates none, so it fits instances
                ' whose columns came from cloning or deserialization; a name that is not present
                ' leaves its field as Nothing.
                Me.columnqFieldName = MyBase.Columns("qFieldName")
                Me.columnqValidGroup = MyBase.Columns("qValidGroup")
                Me.columnSequence = MyBase.Columns("Sequence")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created, stored in its field and added to the collection in one
                ' step, so on this path the fields are valid without a call to InitVars; the order
                ' of the Add calls fixes the column order used by ItemArray.
                Me.columnqFieldName = New Global.System.Data.DataColumn("qFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFieldName)
                Me.columnqValidGroup = New Global.System.Data.DataColumn("qValidGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValidGroup)
                Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSequence)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes qFieldName plus qValidGroup the primary key that Rows.Find
                ' depends on. For example, ("A","G1") and ("A","G2") can both exist, but adding a
                ' second ("A","G1") raises a ConstraintException, with string matching governed by
                ' the table's CaseSensitive setting.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFieldName, Me.columnqValidGroup}, true))
                ' Every column in this table rejects DBNull. The string limits are 20 characters
                ' for both key parts and for KeyInBy, and 500 for Description; assigning a longer
                ' value raises an exception.
                Me.columnqFieldName.AllowDBNull = false
                Me.columnqFieldName.MaxLength = 20
                Me.columnqValidGroup.AllowDBNull = false
                Me.columnqValidGroup.MaxLength = 20
                Me.columnSequence.AllowDBNull = false
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOGrpValidationCalsavoRow() As aaDORDAVIOGrpValidationCalsavoRow
                ' Gives back a detached row that has the table's schema but is not in Rows until
                ' it is added; its non-null columns must be filled first, or adding it fails.
                Return CType(Me.NewRow,aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow produce the typed row, which the cast in
                ' NewaaDORDAVIOGrpValidationCalsavoRow relies on.
                Return New aaDORDAVIOGrpValidationCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use where it creates row arrays, which
                ' keeps those arrays consistent with the typed row.
                Return GetType(aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so the untyped RowChanged event fires before the typed
                ' one. The check on the event's backing field avoids building event arguments when
                ' no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowChanged(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Uses the same forwarding pattern as for change events; because this runs before
                ' the change is applied, an exception thrown by a handler stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowChanging(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after deletion, when the row is in the Deleted state, so handlers cannot
                ' read its current values and must ask for the Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowDeleted(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, so a handler here can still read the
                ' row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowDeleting(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOGrpValidationCalsavoRow(ByVal row As aaDORDAVIOGrpValidationCalsavoRow)
                ' Rows.Remove deletes and detaches the row at once instead of marking it Deleted,
                ' so no pending deletion stays behind for GetChanges. A row that does not belong
                ' to this table causes an exception.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that describes this table in XML: a sequence of optional
                ' schema elements followed by one required diffgram element, plus fixed attributes
                ' that carry the dataset namespace and the table type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema part
                ' optional and unbounded; Lax processing validates the content only where a
                ' matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOGrpValidationCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The rest of the method makes sure the dataset's schema appears in xs only once:
                ' it is added unless a byte-identical schema is already registered under the same
                ' target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset's schema is written once to s1, and each candidate from xs
                        ' is then written to s2 so the two serialized forms can be compared byte
                        ' for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps the previous candidate's bytes
                            ' from affecting the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch alone rules out a candidate. For equal lengths
                            ' both streams are rewound and read in step until a byte differs or s1
                            ' runs out.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The position reaches the end only if every byte matched. For
                                ' example, two 1200-byte schemas that differ at the 300th byte
                                ' leave the position at 300, so the search moves on to the next
                                ' candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds no schema for that namespace or when none of them matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOSendTrusteeRepCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSendTrusteeRepCalsavoRow)
            
            ''' <summary>
            ''' Column references are filled by InitClass for new tables and by InitVars for cloned
            ''' or deserialized ones; the Column properties below return them.
            ''' </summary>
            Private columnqRepID As Global.System.Data.DataColumn
            
            Private columnqTrusteeCode As Global.System.Data.DataColumn
            
            Private columnRepParaneter As Global.System.Data.DataColumn
            
            Private columnFileName As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass builds the columns. BeginInit and EndInit
                ' bracket the column and constraint setup so that it is applied as one
                ' initialization.
                Me.TableName = "aaDORDAVIOSendTrusteeRepCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table but adds no columns. The
                ' table passed in must belong to a DataSet, since its DataSet's settings are read
                ' without a check for Nothing.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values, so a setting inherited from the DataSet is not pinned on this
                ' table. Locales are compared by name, so two cultures with equal names count as
                ' equal.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the column fields by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column property returns the cached field, which is Nothing if InitVars
                    ' found no column by that name.
                    Return Me.columnqRepID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrusteeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrusteeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RepParaneterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRepParaneter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFileName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is the same number as Rows.Count. The Browsable(False) attribute hides
                    ' it from design-time property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Get
                    ' The index is a position in Rows, valid from 0 to Count - 1, and it changes
                    ' for later rows when an earlier row is removed.
                    Return CType(Me.Rows(index),aaDORDAVIOSendTrusteeRepCalsavoRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowChanging As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowChanged As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowDeleting As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowDeleted As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow)
                ' Adds a row, usually one made by NewaaDORDAVIOSendTrusteeRepCalsavoRow. Adding
                ' fails if the row belongs to another table, repeats an existing key, or leaves a
                ' non-null column empty.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal qRepID As String, ByVal qTrusteeCode As String, ByVal RepParaneter As String, ByVal FileName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Dim rowaaDORDAVIOSendTrusteeRepCalsavoRow As aaDORDAVIOSendTrusteeRepCalsavoRow = CType(Me.NewRow,aaDORDAVIOSendTrusteeRepCalsavoRow)
                ' The array must follow the column order set in InitClass: qRepID, qTrusteeCode,
                ' RepParaneter, FileName, KeyInDate, KeyInBy. A repeated key triple makes the
                ' following Rows.Add throw, and the new row then stays detached.
                Dim columnValuesArray() As Object = New Object() {qRepID, qTrusteeCode, RepParaneter, FileName, KeyInDate, KeyInBy}
                rowaaDORDAVIOSendTrusteeRepCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOSendTrusteeRepCalsavoRow)
                Return rowaaDORDAVIOSendTrusteeRepCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRepIDqTrusteeCodeRepParaneter(ByVal qRepID As String, ByVal qTrusteeCode As String, ByVal RepParaneter As String) As aaDORDAVIOSendTrusteeRepCalsavoRow
                ' Key values go in the order of Constraint1: report ID, trustee code, parameter.
                ' The result is Nothing when no row matches all three.
                Return CType(Me.Rows.Find(New Object() {qRepID, qTrusteeCode, RepParaneter}),aaDORDAVIOSendTrusteeRepCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Follows the same pattern as the other table's Clone: the base copy has the
                ' columns, and InitVars binds the typed fields to them.
                Dim cln As aaDORDAVIOSendTrusteeRepCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSendTrusteeRepCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOSendTrusteeRepCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by name only, so renaming a column in InitClass without changing it
                ' here leaves the matching field as Nothing.
                Me.columnqRepID = MyBase.Columns("qRepID")
                Me.columnqTrusteeCode = MyBase.Columns("qTrusteeCode")
                Me.columnRepParaneter = MyBase.Columns("RepParaneter")
                Me.columnFileName = MyBase.Columns("FileName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls defines the ItemArray order that
                ' AddaaDORDAVIOSendTrusteeRepCalsavoRow fills from its parameters.
                Me.columnqRepID = New Global.System.Data.DataColumn("qRepID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepID)
                Me.columnqTrusteeCode = New Global.System.Data.DataColumn("qTrusteeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrusteeCode)
                Me.columnRepParaneter = New Global.System.Data.DataColumn("RepParaneter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRepParaneter)
                Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileName)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The primary key spans three columns, so one report and trustee pair may hold
                ' several rows with different parameters, for example ("R1","T1","p=1") and
                ' ("R1","T1","p=2"), but not two rows with the same parameter.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRepID, Me.columnqTrusteeCode, Me.columnRepParaneter}, true))
                Me.columnqRepID.AllowDBNull = false
                Me.columnqRepID.MaxLength = 50
                Me.columnqTrusteeCode.AllowDBNull = false
                Me.columnqTrusteeCode.MaxLength = 50
                Me.columnRepParaneter.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, which places no practical length limit on
                ' RepParaneter or FileName. The other text columns are capped: 50 characters for
                ' qRepID and qTrusteeCode, and 20 for KeyInBy.
                Me.columnRepParaneter.MaxLength = 2147483647
                Me.columnFileName.AllowDBNull = false
                Me.columnFileName.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
        End Class
        
    End Class
    
End Namespace
