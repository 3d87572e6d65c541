' Part of the DsProGenFo typed DataSet. ApiOutboundQueueDataTable builds a ten-column queue schema
' keyed on a decrementing QueueID, gives typed add, find, index and remove access, and re-raises
' the base row events as typed events. FoDORDAVIOInstructionTrnHstRow exposes columns of its own
' table as typed properties. The column fields returned by the column properties are set in one of
' two ways: InitClass creates the columns, and InitVars rebinds the fields by name after the base
' class has rebuilt the columns, as in deserialization or Clone. One of the two must run before
' those fields are read. GetTypedTableSchema describes the table for XML schema export and adds
' the DataSet schema to the caller's schema set only when the comparison loop finds no matching
' copy there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_WelneRio
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ApiOutboundQueueDataTable
        Inherits Global.System.Data.TypedTableBase(Of ApiOutboundQueueRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings from the source table; no columns or rows are
            ' copied here, and InitVars is not called, so the column fields stay unset until
            ' something binds them.
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the source's DataSet, so a table
            ' that matches its DataSet keeps inheriting the value. The source must belong to a
            ' DataSet, because table.DataSet is dereferenced with no null check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names, so two CultureInfo objects with the
            ' same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are copied
            ' without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then points the typed column fields at those restored columns; without it every
            ' column property would return an unset field.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QueueIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field rather than looking the column up by name, so it is
                ' only valid after InitClass or InitVars has run.
                Return Me.columnQueueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApiUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApiUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayloadJsonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayloadJson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndpointKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndpointKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TryCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTryCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastTriedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastTriedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreatedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ApiOutboundQueueRow
            Get
                ' Indexes by position in Rows. An index outside 0 to Count - 1 throws, and the
                ' cast succeeds because NewRowFromBuilder always builds ApiOutboundQueueRow
                ' instances.
                Return CType(Me.Rows(index),ApiOutboundQueueRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddApiOutboundQueueRow(ByVal row As ApiOutboundQueueRow)
            ' The row must have been created by this table and must not already belong to a table.
            ' Its non-nullable columns must hold values, or the add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddApiOutboundQueueRow(ByVal ApiName As String, ByVal ApiUrl As String, ByVal PayloadJson As String, ByVal EndpointKey As String, ByVal Status As Byte, ByVal TryCount As Integer, ByVal LastTriedOn As Date, ByVal CreatedOn As Date, ByVal CreatedBy As String) As ApiOutboundQueueRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is always valid
            ' for rows from this table.
            Dim rowApiOutboundQueueRow As ApiOutboundQueueRow = CType(Me.NewRow,ApiOutboundQueueRow)
            ' Values must follow the column order set in InitClass. Nothing in the first slot
            ' leaves QueueID to its auto-increment, so the first row added gets -1, the next -2,
            ' and so on.
            Dim columnValuesArray() As Object = New Object() {Nothing, ApiName, ApiUrl, PayloadJson, EndpointKey, Status, TryCount, LastTriedOn, CreatedOn, CreatedBy}
            ' Setting ItemArray applies each column's type and MaxLength checks. A value that
            ' cannot convert, or a string longer than its limit, throws before the row is added.
            rowApiOutboundQueueRow.ItemArray = columnValuesArray
            ' Adding the row checks the non-null rules and the QueueID key. Once added, the row
            ' raises the Changing and Changed events with an Add action.
            Me.Rows.Add(rowApiOutboundQueueRow)
            Return rowApiOutboundQueueRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByQueueID(ByVal QueueID As Long) As ApiOutboundQueueRow
            ' Rows.Find searches by the primary key set by Constraint1 in InitClass and returns
            ' Nothing when no row has that QueueID.
            Return CType(Me.Rows.Find(New Object() {QueueID}),ApiOutboundQueueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema
            ' into it, but the typed fields of that new instance are not bound to its columns.
            Dim cln As ApiOutboundQueueDataTable = CType(MyBase.Clone,ApiOutboundQueueDataTable)
            ' Rebinds the clone's column fields to the clone's own columns; skipping this would
            ' leave its column properties unset.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class whenever it needs a fresh table of this type, as in Clone,
            ' so copies stay typed.
            Return New ApiOutboundQueueDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A column missing from the collection gives Nothing,
            ' and that Nothing only shows up later when the property is used.
            Me.columnQueueID = MyBase.Columns("QueueID")
            Me.columnApiName = MyBase.Columns("ApiName")
            Me.columnApiUrl = MyBase.Columns("ApiUrl")
            Me.columnPayloadJson = MyBase.Columns("PayloadJson")
            Me.columnEndpointKey = MyBase.Columns("EndpointKey")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTryCount = MyBase.Columns("TryCount")
            Me.columnLastTriedOn = MyBase.Columns("LastTriedOn")
            Me.columnCreatedOn = MyBase.Columns("CreatedOn")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes each column's position, which the value array in
            ' AddApiOutboundQueueRow relies on.
            Me.columnQueueID = New Global.System.Data.DataColumn("QueueID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQueueID)
            Me.columnApiName = New Global.System.Data.DataColumn("ApiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApiName)
            Me.columnApiUrl = New Global.System.Data.DataColumn("ApiUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApiUrl)
            Me.columnPayloadJson = New Global.System.Data.DataColumn("PayloadJson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayloadJson)
            Me.columnEndpointKey = New Global.System.Data.DataColumn("EndpointKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndpointKey)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTryCount = New Global.System.Data.DataColumn("TryCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTryCount)
            Me.columnLastTriedOn = New Global.System.Data.DataColumn("LastTriedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTriedOn)
            Me.columnCreatedOn = New Global.System.Data.DataColumn("CreatedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedOn)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            ' The third argument makes this unique constraint the table's primary key, which is
            ' what FindByQueueID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnQueueID}, true))
            Me.columnQueueID.AutoIncrement = true
            ' With seed -1 and step -1, new rows get the keys -1, -2, -3 in turn, so locally added
            ' rows never take a positive key.
            Me.columnQueueID.AutoIncrementSeed = -1
            Me.columnQueueID.AutoIncrementStep = -1
            Me.columnQueueID.AllowDBNull = false
            ' ReadOnly stops QueueID being changed once a row is in the table, so a key assigned
            ' at add time stays fixed.
            Me.columnQueueID.ReadOnly = true
            Me.columnQueueID.Unique = true
            Me.columnApiName.AllowDBNull = false
            ' MaxLength limits are checked when a value is set; for example, a 101-character
            ' ApiName is rejected.
            Me.columnApiName.MaxLength = 100
            Me.columnApiUrl.AllowDBNull = false
            Me.columnApiUrl.MaxLength = 500
            Me.columnPayloadJson.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so PayloadJson is in practice unlimited in length.
            Me.columnPayloadJson.MaxLength = 2147483647
            Me.columnEndpointKey.AllowDBNull = false
            Me.columnEndpointKey.MaxLength = 100
            ' Every column, including Status, forbids DBNull, so a row from NewApiOutboundQueueRow
            ' needs all non-key columns set before it can be added. Status is a Byte, so only 0 to
            ' 255 fit.
            Me.columnStatus.AllowDBNull = false
            Me.columnTryCount.AllowDBNull = false
            Me.columnLastTriedOn.AllowDBNull = false
            Me.columnCreatedOn.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnCreatedBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewApiOutboundQueueRow() As ApiOutboundQueueRow
            ' Returns a detached row filled with default values; it joins the table only when it
            ' is passed to AddApiOutboundQueueRow.
            Return CType(Me.NewRow,ApiOutboundQueueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow, which is why every row this table creates is an
            ' ApiOutboundQueueRow.
            Return New ApiOutboundQueueRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class create arrays of the typed row when it returns row collections.
            Return GetType(ApiOutboundQueueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so its listeners see the change before the typed event
            ' is raised.
            MyBase.OnRowChanged(e)
            ' The typed event carries the same row, cast to the typed class, and the same action
            ' as the base event.
            RaiseEvent ApiOutboundQueueRowChanged(Me, New ApiOutboundQueueRowChangeEvent(CType(e.Row,ApiOutboundQueueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is committed, in the same order as the Changed case: base
            ' first, then the typed event.
            RaiseEvent ApiOutboundQueueRowChanging(Me, New ApiOutboundQueueRowChangeEvent(CType(e.Row,ApiOutboundQueueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' After a delete the row's current values can no longer be read, so handlers of this
            ' event should use the action or the original version.
            RaiseEvent ApiOutboundQueueRowDeleted(Me, New ApiOutboundQueueRowChangeEvent(CType(e.Row,ApiOutboundQueueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised while the row's values can still be read, before it is marked Deleted.
            RaiseEvent ApiOutboundQueueRowDeleting(Me, New ApiOutboundQueueRowChangeEvent(CType(e.Row,ApiOutboundQueueRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveApiOutboundQueueRow(ByVal row As ApiOutboundQueueRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no delete is left pending for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type that stands for this table in a schema and makes sure the
            ' DataSet's schema is present in xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' with lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' DataSet uses to write row data and changes.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record the DataSet's namespace and this table's type name,
            ' so a reader of the schema can map it back to this typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ApiOutboundQueueDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Creating a new DsProGenFo supplies the schema, so the method depends only on the
            ' DataSet's definition and not on any caller state.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema already in xs under the same target namespace might be an equal copy, so
            ' each candidate is compared before this one is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1, and each candidate is then written
                    ' to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared for each candidate so that bytes from a previous schema do
                        ' not affect the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs are skipped without comparing
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first pair of bytes that
                            ' differs or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the type is returned
                            ' without adding a second copy to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early return as well, so both memory streams
                    ' are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or when no candidate matched. xs
            ' then gets the DataSet schema, and the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOInstructionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row to be built by a FoDORDAVIOInstructionTrnHstDataTable. Any
            ' other table throws InvalidCastException.
            Me.tableFoDORDAVIOInstructionTrnHst = CType(Me.Table,FoDORDAVIOInstructionTrnHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' Reads through the table reference cached in the constructor. If the cell holds
                ' DBNull, the conversion to Date throws instead of returning a default.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn),Date)
            End Get
            Set
                ' The value is stored through the column's own type and constraint checks, and the
                ' row raises change events if it is in a table.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                ' The column is reached through the table's column property, so the table's column
                ' fields must already be bound.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qInstructionIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qInstructionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepresentativeID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qRepresentativeIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qRepresentativeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Unit() As Decimal
            Get
                ' As with HistoryDate, a DBNull cell makes the conversion to Decimal throw, so
                ' callers need a value there before reading.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn),Decimal)
            End Get
            Set
                ' Assigning a Decimal stores it as-is. Any constraints defined on the table's Unit
                ' column are checked at this point.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.UnitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
