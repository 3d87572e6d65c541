' Defines two strongly typed tables nested in the dsCALSAVOGeneral DataSet: a history table keyed
' by an auto-numbered integer ID and an enquiry table keyed by a caller-supplied string
' qEnquiryID. Each table builds its columns and constraints in InitClass, and InitVars later looks
' those columns up by name again after cloning or deserialization, so the column fields point at
' the table's own column objects. Rows come from NewRow, which goes through NewRowFromBuilder to
' produce the typed row class, are filled through ItemArray in column order, and are then added to
' Rows. The history table re-raises base row events as typed events when a handler is attached.
' Its shared GetTypedTableSchema describes the table for XML serialization and adds the DataSet
' schema to the caller's set unless a byte comparison finds it already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOGeneralStaticHstDataTable
            Inherits TypedTableBase(Of aaDORDAVIOGeneralStaticHstRow)
            
            ''' <summary>
            ''' Creates, fills and adds a history row in one call, and returns that row so the
            ''' caller can read the ID it was given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOGeneralStaticHstRow(ByVal EffectiveDate As Date, ByVal IDCode As String, ByVal TableName As String, ByVal FieldName As String, ByVal Value As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOGeneralStaticHstRow
                ' NewRow goes through NewRowFromBuilder, so the cast always holds. The row stays
                ' detached until Rows.Add.
                Dim rowaaDORDAVIOGeneralStaticHstRow As aaDORDAVIOGeneralStaticHstRow = CType(Me.NewRow,aaDORDAVIOGeneralStaticHstRow)
                ' Values follow the column order from InitClass. The leading Nothing is in the ID
                ' slot, and ItemArray ignores a Nothing entry, so the AutoIncrement ID assigned by
                ' NewRow is kept.
                Dim columnValuesArray() As Object = New Object() {Nothing, EffectiveDate, IDCode, TableName, FieldName, Value, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column type and checks MaxLength,
                ' so a 51-character IDCode throws here, before the row is added. A Nothing string
                ' is ignored like the ID slot, which leaves that column DBNull.
                rowaaDORDAVIOGeneralStaticHstRow.ItemArray = columnValuesArray
                ' Add enforces the primary key and the AllowDBNull rules from InitClass. A column
                ' left DBNull raises NoNullAllowedException here, and on failure the row is not
                ' added.
                Me.Rows.Add(rowaaDORDAVIOGeneralStaticHstRow)
                Return rowaaDORDAVIOGeneralStaticHstRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key set on ID in InitClass. Returns Nothing
            ''' when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByID(ByVal ID As Integer) As aaDORDAVIOGeneralStaticHstRow
                Return CType(Me.Rows.Find(New Object() {ID}),aaDORDAVIOGeneralStaticHstRow)
            End Function
            
            ''' <summary>
            ''' The base Clone creates the copy through CreateInstance and copies the schema into
            ''' it. The copy's column fields still point at this table's columns until InitVars
            ''' rebinds them to the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOGeneralStaticHstDataTable = CType(MyBase.Clone,aaDORDAVIOGeneralStaticHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create instances of this typed table instead of a plain
            ''' DataTable, for example during Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOGeneralStaticHstDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by name to the column that now exists in Columns. A name
            ''' that is not found leaves its field Nothing, so the names here must match InitClass
            ''' exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnIDCode = MyBase.Columns("IDCode")
                Me.columnTableName = MyBase.Columns("TableName")
                Me.columnFieldName = MyBase.Columns("FieldName")
                Me.columnValue = MyBase.Columns("Value")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the columns added here is the order that ItemArray uses in
                ' AddaaDORDAVIOGeneralStaticHstRow.
                Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnIDCode = New DataColumn("IDCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIDCode)
                Me.columnTableName = New DataColumn("TableName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTableName)
                Me.columnFieldName = New DataColumn("FieldName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFieldName)
                Me.columnValue = New DataColumn("Value", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValue)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes ID the primary key, which FindByID and Rows.Find depend on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                ' With seed -1 and step -1, new rows get IDs -1, -2, -3 and so on, which keeps
                ' locally created keys negative.
                Me.columnID.AutoIncrement = true
                Me.columnID.AutoIncrementSeed = -1
                Me.columnID.AutoIncrementStep = -1
                Me.columnID.AllowDBNull = false
                ' ReadOnly blocks changes to ID once the row is in the table. The AutoIncrement
                ' value is still assigned.
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' Every column in this table disallows DBNull, so each added row needs all seven
                ' values.
                Me.columnEffectiveDate.AllowDBNull = false
                Me.columnIDCode.AllowDBNull = false
                Me.columnIDCode.MaxLength = 50
                Me.columnTableName.AllowDBNull = false
                Me.columnTableName.MaxLength = 50
                Me.columnFieldName.AllowDBNull = false
                Me.columnFieldName.MaxLength = 50
                Me.columnValue.AllowDBNull = false
                ' Value allows 250 characters, while the other text columns allow 50.
                Me.columnValue.MaxLength = 250
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with its AutoIncrement ID already assigned. The caller
            ''' sets the remaining fields and then adds the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOGeneralStaticHstRow() As aaDORDAVIOGeneralStaticHstRow
                Return CType(Me.NewRow,aaDORDAVIOGeneralStaticHstRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row this table creates is the typed class. The
            ''' casts in NewRow callers and Find callers rely on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaDORDAVIOGeneralStaticHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOGeneralStaticHstRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the plain RowChanged event fires before the typed
            ''' one. The typed event args are built only when a handler is attached. e.Action tells
            ''' whether the row was added, changed, committed or rolled back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOGeneralStaticHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticHstRowChanged(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is applied. An exception thrown by a handler reaches the
            ''' code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOGeneralStaticHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticHstRowChanging(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row is marked deleted. By then the row's current values can no longer
            ''' be read, only its original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOGeneralStaticHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticHstRowDeleted(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked deleted, while its current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOGeneralStaticHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOGeneralStaticHstRowDeleting(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once rather than marking it deleted, so it does not
            ''' show up as a deleted row in later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOGeneralStaticHstRow(ByVal row As aaDORDAVIOGeneralStaticHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table as an XML complex type: any number of optional elements from the
            ''' XML Schema namespace, then one required element from the diffgram namespace, plus
            ''' fixed namespace and tableTypeName attributes. It also makes sure the DataSet's
            ''' schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is built only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOGeneralStaticHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, each one is written out
                ' and compared with this DataSet's schema, to avoid adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds this DataSet's serialized schema and is written once. s2 is
                        ' refilled for each candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets it be reused, so each candidate's bytes replace
                            ' the previous ones instead of adding to them.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths skip the candidate without reading any bytes. For
                            ' example, a 4,000-byte schema against a 4,010-byte one is rejected
                            ' here.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                ' Both streams are rewound after writing, so the scan starts at
                                ' the first byte.
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass. The loop stops when
                                ' s1's position reaches its length or when a pair of bytes
                                ' differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has reached the end of s1, the candidate counts as
                                ' matching, and the type is returned without adding the schema to
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or when no candidate passed the
                ' comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOEnquiryCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOEnquiryCalsavoRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass when the table is built and by InitVars after
            ''' cloning or deserialization. The typed column properties return them.
            ''' </summary>
            Private columnqEnquiryID As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnSource As DataColumn
            
            Private columnSourceType As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Names the table and builds its columns inside BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOEnquiryCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table but not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ''' from its DataSet, so otherwise they are inherited from the DataSet this table joins.
            ''' Because it reads table.DataSet, the source table is expected to belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEnquiryIDColumn() As DataColumn
                Get
                    Return Me.columnqEnquiryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceColumn() As DataColumn
                Get
                    Return Me.columnSource
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceTypeColumn() As DataColumn
                Get
                    Return Me.columnSourceType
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
            ''' Hidden from designers. Counts every row in Rows, including rows marked deleted.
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
            ''' Casts the row at that position. An index outside 0 to Count-1 throws from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEnquiryCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOEnquiryCalsavoRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEnquiryCalsavoRowChanging As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEnquiryCalsavoRowChanged As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEnquiryCalsavoRowDeleting As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEnquiryCalsavoRowDeleted As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOEnquiryCalsavoRow(ByVal row As aaDORDAVIOEnquiryCalsavoRow)
                ' The row must come from this table's NewaaDORDAVIOEnquiryCalsavoRow. Rows.Add rejects a
                ' row that belongs to another table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOEnquiryCalsavoRow(ByVal qEnquiryID As String, ByVal Description As String, ByVal Source As String, ByVal SourceType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOEnquiryCalsavoRow
                Dim rowaaDORDAVIOEnquiryCalsavoRow As aaDORDAVIOEnquiryCalsavoRow = CType(Me.NewRow,aaDORDAVIOEnquiryCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qEnquiryID, Description, Source, SourceType, KeyInDate, KeyInBy}
                rowaaDORDAVIOEnquiryCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOEnquiryCalsavoRow)
                Return rowaaDORDAVIOEnquiryCalsavoRow
            End Function
            
            ''' <summary>
            ''' Finds the row through the primary key on qEnquiryID, comparing strings according to
            ''' the table's CaseSensitive setting. Returns Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEnquiryID(ByVal qEnquiryID As String) As aaDORDAVIOEnquiryCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qEnquiryID}),aaDORDAVIOEnquiryCalsavoRow)
            End Function
            
            ''' <summary>
            ''' As with the history table, the copy's column fields must be rebound by InitVars,
            ''' because the base Clone creates new column objects for the copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOEnquiryCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOEnquiryCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base class so that copies of this table are the typed table class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOEnquiryCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by the same names InitClass uses. A name that is not found
            ''' leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEnquiryID = MyBase.Columns("qEnquiryID")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnSource = MyBase.Columns("Source")
                Me.columnSourceType = MyBase.Columns("SourceType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order AddaaDORDAVIOEnquiryCalsavoRow uses to fill
                ' ItemArray, so changing this order changes which argument lands in which column.
                Me.columnqEnquiryID = New DataColumn("qEnquiryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEnquiryID)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSource = New DataColumn("Source", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSource)
                Me.columnSourceType = New DataColumn("SourceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceType)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes qEnquiryID the primary key, which FindByqEnquiryID depends
                ' on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEnquiryID}, true))
                Me.columnqEnquiryID.AllowDBNull = false
                Me.columnqEnquiryID.Unique = true
                Me.columnqEnquiryID.MaxLength = 50
                ' Every column disallows DBNull. Description allows up to 500 characters and
                ' SourceType up to 25, and longer values throw when assigned.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnSource.AllowDBNull = false
                Me.columnSource.MaxLength = 50
                Me.columnSourceType.AllowDBNull = false
                Me.columnSourceType.MaxLength = 25
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
        End Class
        
    End Class
    
End Namespace
