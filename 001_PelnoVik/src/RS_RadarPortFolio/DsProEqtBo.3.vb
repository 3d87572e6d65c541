' Defines two typed tables nested in the DsProEqtBo dataset: an XML schema hook for
' aaEqtFreezeTrnLogDataTable, and the full BoEqtEvtDecTmpDataTable with nine columns keyed on
' qEvtID. The BoEqtEvtDecTmpDataTable constructor builds its columns and constraints through
' InitClass, and fills the cached column fields as it goes. InitVars later re-points those fields
' by column name after deserialization or Clone. The typed add, find and remove members wrap Rows,
' and the On* overrides turn base row notifications into typed events. Each GetTypedTableSchema
' builds the same wrapper type and adds the dataset schema to the caller's set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class aaEqtFreezeTrnLogDataTable
            Inherits TypedTableBase(Of aaEqtFreezeTrnLogRow)
            
            ''' <summary>
            ''' Returns a complex type with two parts: any number of XSD elements, then one diffgram
            ''' element. Two fixed attributes name the dataset namespace and the table class. It
            ''' also makes sure the dataset's schema is in xs: it is added unless a schema with the
            ''' same target namespace serializes to exactly the same bytes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The first wildcard may occur zero or unbounded times and is validated laxly, so
                ' an inline schema can be present or absent and is checked only when a matching
                ' schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' MaxOccurs keeps its default of 1 here, so together with MinOccurs 1 exactly one
                ' diffgram element, which carries the row data, is required.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Pinning the attribute to the dataset's namespace lets a reader of the schema
                ' know which dataset namespace the table belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaEqtFreezeTrnLogDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's own schema; its TargetNamespace is the key used both for the
                ' lookup below and for the final Add.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set has nothing under this namespace, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1; each schema already in
                        ' the set is serialized in turn into s2, which is emptied with
                        ' SetLength(0) so one buffer is reused.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; schemas whose serialized forms
                            ' differ in length can never match, so the byte loop runs only for
                            ' same-sized pairs.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are at their end after writing, so they are rewound
                                ' before reading.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is used up or a byte
                                ' differs. Example: two 500-byte schemas that first differ at the
                                ' 120th byte leave s1.Position at 120 after that read, not 500, so
                                ' there is no match; if all 500 agree, Position reaches 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, which is the
                                ' only case treated as a duplicate.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here leaves xs unchanged, so repeated calls do not
                                    ' stack identical copies of the dataset schema.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit path: an early
                        ' Return on a match, a normal fall-through, or an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none matched byte for byte; the
                ' type is returned in both cases.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class BoEqtEvtDecTmpDataTable
            Inherits TypedTableBase(Of BoEqtEvtDecTmpRow)
            
            ''' <summary>
            ''' Each field caches one DataColumn of this table. InitClass sets them for a new table,
            ''' and InitVars re-reads them by name after a Clone or deserialization, so the typed
            ''' properties and helpers never hold on to another table's columns.
            ''' </summary>
            Private columnqEvtID As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnExDate As DataColumn
            
            Private columnDeclareDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnFileDate As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Builds an empty table named BoEqtEvtDecTmp with all nine columns and the key
            ''' constraint already in place.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoEqtEvtDecTmp"
                ' BeginInit and EndInit wrap InitClass so that all columns and constraints are set
                ' up as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating any columns, so
            ''' the column fields stay Nothing until InitVars runs. table.DataSet must not be
            ''' Nothing, because every comparison below reads it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning dataset; otherwise this table keeps inheriting them from whatever dataset
                ' it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, that is, by culture name rather
                ' than by object identity.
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
            ''' Used when a serialized table is restored. The base constructor rebuilds the columns
            ''' from info, and InitVars then binds the fields; without that call every column
            ''' property would return Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEvtIDColumn() As DataColumn
                Get
                    ' Returns the cached field rather than looking the column up, so it reflects
                    ' whatever InitClass or the last InitVars stored.
                    Return Me.columnqEvtID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExDateColumn() As DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DeclareDateColumn() As DataColumn
                Get
                    Return Me.columnDeclareDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FileDateColumn() As DataColumn
                Get
                    Return Me.columnFileDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable(false) hides it from design-time property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Zero-based position in Rows. An index outside 0 to Count - 1 throws from the Rows
            ''' indexer. The cast holds because NewRowFromBuilder makes every row of this table a
            ''' BoEqtEvtDecTmpRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtEvtDecTmpRow
                Get
                    Return CType(Me.Rows(index),BoEqtEvtDecTmpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only from the On* overrides below, after the matching
            ''' base handler has run, and only while at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowChanging As BoEqtEvtDecTmpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowChanged As BoEqtEvtDecTmpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowDeleting As BoEqtEvtDecTmpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoEqtEvtDecTmpRowDeleted As BoEqtEvtDecTmpRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddBoEqtEvtDecTmpRow(ByVal row As BoEqtEvtDecTmpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The values are assigned by position
            ''' through ItemArray, so their order must match the order in which InitClass adds the
            ''' columns. Calling it twice with the same qEvtID, for example "E1", fails the second
            ''' time on the unique key.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddBoEqtEvtDecTmpRow(ByVal qEvtID As String, ByVal qStockCode As String, ByVal ExDate As Date, ByVal DeclareDate As Date, ByVal PayDate As Date, ByVal Description As String, ByVal FileDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoEqtEvtDecTmpRow
                Dim rowBoEqtEvtDecTmpRow As BoEqtEvtDecTmpRow = CType(Me.NewRow,BoEqtEvtDecTmpRow)
                ' The array order is qEvtID, qStockCode, ExDate, DeclareDate, PayDate,
                ' Description, FileDate, KeyInDate, KeyInBy, the same order as the Columns.Add
                ' calls in InitClass; reordering either one silently moves values into the wrong
                ' columns.
                Dim columnValuesArray() As Object = New Object() {qEvtID, qStockCode, ExDate, DeclareDate, PayDate, Description, FileDate, KeyInDate, KeyInBy}
                rowBoEqtEvtDecTmpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowBoEqtEvtDecTmpRow)
                Return rowBoEqtEvtDecTmpRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches on the primary key, which is qEvtID because Constraint1 is
            ''' created as a primary key in InitClass. It returns Nothing when no row has that key.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEvtID(ByVal qEvtID As String) As BoEqtEvtDecTmpRow
                Return CType(Me.Rows.Find(New Object() {qEvtID}),BoEqtEvtDecTmpRow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, so the cast to this class
            ''' holds. InitVars then points the copy's fields at its own columns, looked up by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As BoEqtEvtDecTmpDataTable = CType(MyBase.Clone,BoEqtEvtDecTmpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class's copying code produce this typed class instead of a plain
            ''' DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New BoEqtEvtDecTmpDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by its exact name. The Columns indexer returns Nothing for a
            ''' name that is not present, so renaming a column in InitClass without changing it here
            ''' would leave that field empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEvtID = MyBase.Columns("qEvtID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnDeclareDate = MyBase.Columns("DeclareDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnFileDate = MyBase.Columns("FileDate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Runs once, from the default constructor. The order of the Columns.Add calls sets the
            ''' column positions that ItemArray in AddBoEqtEvtDecTmpRow depends on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' No expression is given, so the value is stored rather than computed.
                ' MappingType.Element writes the column as a child element when the table is
                ' serialized to XML.
                Me.columnqEvtID = New DataColumn("qEvtID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnExDate = New DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnDeclareDate = New DataColumn("DeclareDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDeclareDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnFileDate = New DataColumn("FileDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileDate)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument, True, makes this unique constraint the table's primary key on
                ' qEvtID, which Rows.Find requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEvtID}, true))
                ' qEvtID must be present, unique and at most 15 characters long. A string longer
                ' than MaxLength is rejected when it is assigned to the column.
                Me.columnqEvtID.AllowDBNull = false
                Me.columnqEvtID.Unique = true
                Me.columnqEvtID.MaxLength = 15
                ' Only qEvtID, qStockCode and ExDate are required; the other six columns accept
                ' DBNull.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnExDate.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Description is in practice unbounded.
                Me.columnDescription.MaxLength = 2147483647
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The new row is detached and has the table's schema. It becomes part of the table
            ''' only when it is passed to AddBoEqtEvtDecTmpRow(row).
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewBoEqtEvtDecTmpRow() As BoEqtEvtDecTmpRow
                Return CType(Me.NewRow,BoEqtEvtDecTmpRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row this table creates is a BoEqtEvtDecTmpRow;
            ''' the casts in Item and the add helpers rely on this.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BoEqtEvtDecTmpRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, so that rows it creates for
            ''' itself use the typed class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoEqtEvtDecTmpRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so plain RowChanged subscribers are notified before typed
            ''' ones. Checking the event's backing field avoids allocating the typed argument when
            ''' nobody is listening.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoEqtEvtDecTmpRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowChanged(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; a handler that throws here stops the change
            ''' from taking effect.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoEqtEvtDecTmpRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowChanging(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row has been deleted, so its current column values may no longer
            ''' be readable through the typed row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoEqtEvtDecTmpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowDeleted(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion, while the row's values can still be read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoEqtEvtDecTmpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoEqtEvtDecTmpRowDeleting(Me, New BoEqtEvtDecTmpRowChangeEvent(CType(e.Row,BoEqtEvtDecTmpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted, so no deleted-row record is left for a later update to act on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveBoEqtEvtDecTmpRow(ByVal row As BoEqtEvtDecTmpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named in this class's XmlSchemaProvider attribute, so XML serialization calls it to
            ''' describe the table. It differs from the aaEqtFreezeTrnLogDataTable version only in
            ''' the fixed tableTypeName.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value must match this class's name, because it is what identifies the
                ' table type in the schema.
                attribute2.FixedValue = "BoEqtEvtDecTmpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' As above, the set is searched only when it already holds a schema under the
                ' dataset's target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates whose serialized form has the same length as the
                            ' dataset schema go on to the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop body is deliberate: the condition itself advances
                                ' both streams through ReadByte, and the loop stops at the first
                                ' byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 fully consumed means an identical schema is already
                                ' registered, so the type is returned without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The buffers are released here even when the loop above returns early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Registers the dataset schema because no identical copy was found, then returns
                ' the same wrapper type as the match path.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
