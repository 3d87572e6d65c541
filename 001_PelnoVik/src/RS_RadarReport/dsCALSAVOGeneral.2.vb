' Defines the schema, key lookups, row creation and change notification for two strongly typed
' DataTables nested in the dsCALSAVOGeneral DataSet. One table is keyed by the pair qFieldName and
' qValidGroup; the other is keyed by the triple qRepID, qTrusteeCode and RepParaneter. A new table
' builds its columns and key constraint in InitClass. Clone and deserialization instead call
' InitVars, which rebinds the cached column fields by name to columns that already exist.
' GetTypedTableSchema supplies the XML schema type used when a table is serialized, and adds the
' DataSet's schema to the caller's schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOGrpValidationCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOGrpValidationCalsavoRow)
            
            ''' <summary>
            ''' Looks up a row by the table's primary key, which is set by the unique constraint
            ''' built in InitClass. Returns Nothing when no row has both values; string matching
            ''' follows the table's CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFieldNameqValidGroup(ByVal qFieldName As String, ByVal qValidGroup As String) As aaDORDAVIOGrpValidationCalsavoRow
                ' The key values must be passed in the same order as the constraint's columns:
                ' qFieldName first, then qValidGroup.
                Return CType(Me.Rows.Find(New Object() {qFieldName, qValidGroup}),aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a table obtained from CreateInstance. InitVars
            ''' then looks up each cached column field by name in the clone's own Columns, so typed
            ''' accessors on the clone use the clone's column objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOGrpValidationCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOGrpValidationCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this whenever it needs a fresh table of the same kind, as
            ''' in Clone, so copies stay of this typed class rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOGrpValidationCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached column field by name; a name absent from Columns leaves that
            ''' field Nothing. A rename in InitClass must therefore be matched by the same string
            ''' here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFieldName = MyBase.Columns("qFieldName")
                Me.columnqValidGroup = MyBase.Columns("qValidGroup")
                Me.columnSequence = MyBase.Columns("Sequence")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the schema. The order of the Columns.Add calls fixes each column's ordinal,
            ''' which any ItemArray-based row fill depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFieldName = New DataColumn("qFieldName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFieldName)
                Me.columnqValidGroup = New DataColumn("qValidGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValidGroup)
                Me.columnSequence = New DataColumn("Sequence", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSequence)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this pair the table's primary key, which
                ' FindByqFieldNameqValidGroup relies on. Adding a second row with the same
                ' qFieldName and qValidGroup throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFieldName, Me.columnqValidGroup}, true))
                ' Every column is marked non-nullable, so a row that still holds DBNull in any
                ' column is rejected when it is added to Rows.
                Me.columnqFieldName.AllowDBNull = false
                ' MaxLength applies only to the string columns; assigning a longer string throws
                ' instead of truncating. Sequence and KeyInDate have no length limit.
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
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it joins the table only once passed
            ''' to Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOGrpValidationCalsavoRow() As aaDORDAVIOGrpValidationCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            ''' <summary>
            ''' NewRow builds its rows through this hook, so every row in the table is of the typed
            ''' row class. The casts in the typed accessors and events depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaDORDAVIOGrpValidationCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable base, which uses it when it needs the
            ''' row type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOGrpValidationCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Runs the base first so plain RowChanged handlers fire. The typed event is raised
            ''' only when the backing field shows a subscriber, so no event object is allocated
            ''' otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowChanged(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed, so a handler that throws here stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowChanging(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after deletion. By then the row's current values can no longer be read, only
            ''' its original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowDeleted(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOGrpValidationCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGrpValidationCalsavoRowDeleting(Me, New aaDORDAVIOGrpValidationCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOGrpValidationCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection altogether rather than marking it
            ''' Deleted. A later update therefore has no pending delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOGrpValidationCalsavoRow(ByVal row As aaDORDAVIOGrpValidationCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence holding any number of XML
            ''' Schema elements (the inline schema) followed by one required diffgram element. Two
            ''' fixed attributes carry the DataSet namespace and the table type name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and schema this table
                ' belongs to.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue leaves the inline-schema elements
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOGrpValidationCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's full schema must sit in the caller's set under its target
                ' namespace. The block below adds it only if an identical copy is not already
                ' there.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds this DataSet's schema. s2 is reused for each candidate schema
                    ' already in the set under the same namespace.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears the previous candidate's bytes before writing the next one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so only
                            ' equal-length candidates get the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance in step until the end or the first
                                ' differing byte. For example, two 10-byte streams that differ at
                                ' the fourth byte stop with s1.Position at 4.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already in the set, so the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set had no schema for this namespace or none matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOSendTrusteeRepCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOSendTrusteeRepCalsavoRow)
            
            ''' <summary>
            ''' Cached column references, set either by InitClass or by InitVars. The typed column
            ''' properties return them directly.
            ''' </summary>
            Private columnqRepID As DataColumn
            
            Private columnqTrusteeCode As DataColumn
            
            Private columnRepParaneter As DataColumn
            
            Private columnFileName As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Runs the schema building between BeginInit and EndInit, so the table counts as
            ''' initializing until all columns and the key constraint are in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOSendTrusteeRepCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns, so the
            ''' column fields stay Nothing until InitVars runs. The table must belong to a DataSet,
            ''' since table.DataSet is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps the inherited setting.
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
            ''' The base constructor restores columns and rows from the serialized data; InitVars
            ''' then binds the cached fields to those restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field, which is Nothing until InitClass or
            ''' InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepIDColumn() As DataColumn
                Get
                    Return Me.columnqRepID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrusteeCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrusteeCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RepParaneterColumn() As DataColumn
                Get
                    Return Me.columnRepParaneter
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileNameColumn() As DataColumn
                Get
                    Return Me.columnFileName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, which also counts rows marked Deleted until their changes are
            ''' accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the given position; an index outside zero to Count minus one throws
            ''' from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSendTrusteeRepCalsavoRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowChanging As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowChanged As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowDeleting As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOSendTrusteeRepCalsavoRowDeleted As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow. Rows.Add rejects a row that belongs to
            ''' another table, as well as null values and duplicate keys.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills a new row by position through ItemArray, in the column order InitClass
            ''' creates: qRepID, qTrusteeCode, RepParaneter, FileName, KeyInDate, KeyInBy.
            ''' Reordering the columns would shift values into the wrong fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal qRepID As String, ByVal qTrusteeCode As String, ByVal RepParaneter As String, ByVal FileName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Dim rowaaDORDAVIOSendTrusteeRepCalsavoRow As aaDORDAVIOSendTrusteeRepCalsavoRow = CType(Me.NewRow,aaDORDAVIOSendTrusteeRepCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRepID, qTrusteeCode, RepParaneter, FileName, KeyInDate, KeyInBy}
                rowaaDORDAVIOSendTrusteeRepCalsavoRow.ItemArray = columnValuesArray
                ' A second row with the same qRepID, qTrusteeCode and RepParaneter throws a
                ' ConstraintException here, and the row is not added.
                Me.Rows.Add(rowaaDORDAVIOSendTrusteeRepCalsavoRow)
                Return rowaaDORDAVIOSendTrusteeRepCalsavoRow
            End Function
            
            ''' <summary>
            ''' Matches on all three key parts at once. With keys "R1","T1","A" stored, a lookup of
            ''' "R1","T1","B" returns Nothing even though the first two parts match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRepIDqTrusteeCodeRepParaneter(ByVal qRepID As String, ByVal qTrusteeCode As String, ByVal RepParaneter As String) As aaDORDAVIOSendTrusteeRepCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qRepID, qTrusteeCode, RepParaneter}),aaDORDAVIOSendTrusteeRepCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Rebinds the clone's cached column fields by name after the base copies the schema,
            ''' as in the other table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOSendTrusteeRepCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSendTrusteeRepCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Keeps clones made by the base class typed as this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOSendTrusteeRepCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name; every string here must match the names used in
            ''' InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRepID = MyBase.Columns("qRepID")
                Me.columnqTrusteeCode = MyBase.Columns("qTrusteeCode")
                Me.columnRepParaneter = MyBase.Columns("RepParaneter")
                Me.columnFileName = MyBase.Columns("FileName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the six columns in ordinal order, then the three-column key and the
            ''' per-column rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRepID = New DataColumn("qRepID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepID)
                Me.columnqTrusteeCode = New DataColumn("qTrusteeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrusteeCode)
                Me.columnRepParaneter = New DataColumn("RepParaneter", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRepParaneter)
                Me.columnFileName = New DataColumn("FileName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileName)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' True makes the triple the primary key used by
                ' FindByqRepIDqTrusteeCodeRepParaneter; no two rows may share all three values.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRepID, Me.columnqTrusteeCode, Me.columnRepParaneter}, true))
                Me.columnqRepID.AllowDBNull = false
                Me.columnqRepID.MaxLength = 50
                Me.columnqTrusteeCode.AllowDBNull = false
                Me.columnqTrusteeCode.MaxLength = 50
                Me.columnRepParaneter.AllowDBNull = false
                ' A MaxLength of 2147483647 equals Integer.MaxValue, so RepParaneter and FileName
                ' are in practice unlimited in length, unlike the 50-character key parts.
                Me.columnRepParaneter.MaxLength = 2147483647
                Me.columnFileName.AllowDBNull = false
                Me.columnFileName.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy keeps the 20-character limit it has in the other table.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
        End Class
        
    End Class
    
End Namespace
