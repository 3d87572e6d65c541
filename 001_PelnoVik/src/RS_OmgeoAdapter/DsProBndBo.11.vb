' Two typed tables belonging to the DsProBndBo dataset give strongly typed access to rows.
' LorvoVexDiminutionPriceHstDataTable holds six columns keyed on HistoryDate, qStockCode and
' qMasterID, and sp_RAMEclGenerateDataTable declares a wide set of column fields with their
' accessors, constructors, indexer and events. For the first table, InitClass builds the columns
' and the three-column primary key, and InitVars rebinds the private column fields by name on a
' cloned instance, so both must use the same column names. New rows come from NewRowFromBuilder,
' and that is what lets the typed casts in Find, NewLorvoVexDiminutionPriceHstRow and the event
' overrides succeed. Each OnRow override first runs the base DataTable event and then raises the
' typed event only when a handler is attached, while GetTypedTableSchema supplies the XML schema
' type and registers the dataset schema in the caller's schema set unless a matching one is
' already there.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexDiminutionPriceHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexDiminutionPriceHstRow)
            
            ''' <summary>
            ''' Looks up one row by its full primary key. The three values must be given in the
            ''' key's column order, HistoryDate then qStockCode then qMasterID, because that is the
            ''' order in which the key columns are listed in the unique constraint built by
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByHistoryDateqStockCodeqMasterID(ByVal HistoryDate As Date, ByVal qStockCode As String, ByVal qMasterID As String) As LorvoVexDiminutionPriceHstRow
                ' Rows.Find searches the primary key index and returns Nothing when no row
                ' matches, and CType of Nothing also yields Nothing, so callers must test the
                ' result. For example, a call with a HistoryDate and qStockCode that exist but a
                ' qMasterID that does not returns Nothing rather than throwing. Find throws if the
                ' table has no primary key, so this lookup depends on the constraint in InitClass
                ' being created with its primary key flag set.
                Return CType(Me.Rows.Find(New Object() {HistoryDate, qStockCode, qMasterID}),LorvoVexDiminutionPriceHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, so the object it returns is
                ' already this typed table and the cast holds. The copy carries the schema but no
                ' rows.
                Dim cln As LorvoVexDiminutionPriceHstDataTable = CType(MyBase.Clone,LorvoVexDiminutionPriceHstDataTable)
                ' InitVars points the clone's private column fields at the clone's own columns,
                ' looked up by name, so code reading columns through those fields works on the
                ' copy and not on the source table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a new empty instance, for
                ' example inside Clone. Returning the typed class here is what makes the cast in
                ' Clone valid.
                Return New LorvoVexDiminutionPriceHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name and yields Nothing if no such column exists.
                ' These strings must therefore stay identical to the names given to the DataColumn
                ' objects in InitClass; renaming in only one place leaves the field Nothing, and
                ' later access through it fails with a NullReferenceException.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnDimUnitPrice = MyBase.Columns("DimUnitPrice")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes their ordinal positions:
                ' HistoryDate is 0, qStockCode 1, qMasterID 2, DimUnitPrice 3, KeyInDate 4 and
                ' KeyInBy 5. Any code that reads row values by index depends on this sequence.
                ' MappingType.Element makes each column serialize as a child element in XML.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' DimUnitPrice is stored as Double, so prices are held as binary floating point
                ' values rather than exact decimals.
                Me.columnDimUnitPrice = New Global.System.Data.DataColumn("DimUnitPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDimUnitPrice)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True argument marks this unique constraint as the primary key, which
                ' sets the table's PrimaryKey to these three columns in this order; Rows.Find
                ' relies on that. Adding a second row with the same HistoryDate, qStockCode and
                ' qMasterID raises a ConstraintException while constraints are enforced. Rows that
                ' share a date and stock code but differ in qMasterID are accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqStockCode, Me.columnqMasterID}, true))
                ' Every column here refuses DBNull. A row from NewLorvoVexDiminutionPriceHstRow
                ' must therefore have all six values set before it is added to the table, or the
                ' add fails with a NoNullAllowedException.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength applies only to the three string columns. Assigning a longer value,
                ' for example a 51-character qStockCode, throws an ArgumentException at assignment
                ' time.
                Me.columnqStockCode.MaxLength = 50
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 50
                Me.columnDimUnitPrice.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexDiminutionPriceHstRow() As LorvoVexDiminutionPriceHstRow
                ' NewRow goes through NewRowFromBuilder, so the object is already a
                ' LorvoVexDiminutionPriceHstRow. It carries this table's schema but stays
                ' detached, outside Rows and unchecked by the constraints, until it is added.
                Return CType(Me.NewRow,LorvoVexDiminutionPriceHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This override is what makes NewRow return the typed row, and the cast in
                ' NewLorvoVexDiminutionPriceHstRow depends on it.
                Return New LorvoVexDiminutionPriceHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class this table uses, so arrays of rows that
                ' the table creates internally are typed arrays.
                Return GetType(LorvoVexDiminutionPriceHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers attached to the plain RowChanged event see
                ' the change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The check reads the event's backing delegate, so the event argument object is
                ' allocated only when at least one handler is attached. The cast of e.Row holds
                ' because every row of this table is created by NewRowFromBuilder.
                If (Not (Me.LorvoVexDiminutionPriceHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPriceHstRowChanged(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging is raised before the proposed values are committed. An exception
                ' thrown by a handler of the typed event propagates out of the operation that
                ' caused the change, such as a value assignment or EndEdit.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexDiminutionPriceHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPriceHstRowChanging(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time RowDeleted fires, the row may no longer have current values, so
                ' typed handlers that read its fields through the current version can get an
                ' exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexDiminutionPriceHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPriceHstRowDeleted(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its values, so handlers that need to
                ' read the row before it goes belong on this event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexDiminutionPriceHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPriceHstRowDeleting(Me, New LorvoVexDiminutionPriceHstRowChangeEvent(CType(e.Row,LorvoVexDiminutionPriceHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexDiminutionPriceHstRow(ByVal row As LorvoVexDiminutionPriceHstRow)
                ' Rows.Remove deletes the row and accepts that deletion at once. The row leaves
                ' the table completely, and no pending delete remains for a later update to send;
                ' calling Delete on the row instead keeps it in the Deleted state until changes
                ' are accepted.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for XML serialization. As a
            ''' side effect, it makes sure the dataset's own schema is present in the schema set xs
            ''' passed in by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type consists of a sequence of two wildcards and two fixed
                ' attributes; it does not list the table's columns itself.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProBndBo is created only to read its Namespace and its serializable
                ' schema; no data is loaded into it.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' First wildcard: any number of elements from the XML Schema namespace, from none
                ' up to Decimal.MaxValue, which XmlSchemaParticle treats as unbounded. They are
                ' processed laxly, that is, validated only where a declaration is available.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: elements from the DataSet diffgram namespace, required exactly
                ' once because MinOccurs is 1 and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so instance documents must use exactly the
                ' dataset's namespace and the table type name LorvoVexDiminutionPriceHstDataTable.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexDiminutionPriceHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema's TargetNamespace is the key used both to find candidates in xs and,
                ' at the end, to register the schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has nothing under that namespace, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two buffers are used: s1 receives the dataset schema once, and s2 is reused
                    ' for each candidate schema with the same target namespace.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The comparison below works on the serialized XML bytes, so schemas are
                        ' matched by their written form, not by object identity.
                        dsSchema.Write(s1)
                        ' Schemas with a namespace argument yields every schema in xs registered
                        ' under that namespace, and each is tried in turn until one passes or the
                        ' list ends.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each write, so bytes left from a
                            ' longer previous candidate do not trail behind a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Byte lengths are compared first, and a candidate whose serialized
                            ' size differs is passed over without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because the writes left their positions
                                ' at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in step and stops either when s1
                                ' is exhausted or at a pair of bytes that differ. The loop body is
                                ' empty because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has reached the end of s1, the type is returned at
                                ' once and dsSchema is not added, because xs already holds a
                                ' schema judged to be the same.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop and any exception raised while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema under the target namespace or when no candidate
                ' passed the comparison. The same complex type is returned on both paths.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RAMEclGenerateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RAMEclGenerateRow)
            
            ''' <summary>
            ''' Each private field holds one DataColumn of the sp_RAMEclGenerate table and is
            ''' returned unchanged by the matching property, for this field facilitycodeColumn.
            ''' </summary>
            Private columnfacilitycode As Global.System.Data.DataColumn
            
            Private columnisin As Global.System.Data.DataColumn
            
            Private columnstockcode As Global.System.Data.DataColumn
            
            Private columnorigindate As Global.System.Data.DataColumn
            
            Private columnoriginexposure As Global.System.Data.DataColumn
            
            Private columneffectiveinterestrate As Global.System.Data.DataColumn
            
            Private columncurrentexposure As Global.System.Data.DataColumn
            
            Private columncollateraltypeid As Global.System.Data.DataColumn
            
            Private columncollateralvalue As Global.System.Data.DataColumn
            
            Private columnlgdoveride As Global.System.Data.DataColumn
            
            Private columncreditstage As Global.System.Data.DataColumn
            
            Private columnmanualrating As Global.System.Data.DataColumn
            
            Private columnmanualratingagency As Global.System.Data.DataColumn
            
            Private columnmaturitydate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' expyr1 through expyr30 form a run of thirty fields that are handled identically,
            ''' each exposed by its own expyrNColumn property.
            ''' </summary>
            Private columnexpyr1 As Global.System.Data.DataColumn
            
            Private columnexpyr2 As Global.System.Data.DataColumn
            
            Private columnexpyr3 As Global.System.Data.DataColumn
            
            Private columnexpyr4 As Global.System.Data.DataColumn
            
            Private columnexpyr5 As Global.System.Data.DataColumn
            
            Private columnexpyr6 As Global.System.Data.DataColumn
            
            Private columnexpyr7 As Global.System.Data.DataColumn
            
            Private columnexpyr8 As Global.System.Data.DataColumn
            
            Private columnexpyr9 As Global.System.Data.DataColumn
            
            Private columnexpyr10 As Global.System.Data.DataColumn
            
            Private columnexpyr11 As Global.System.Data.DataColumn
            
            Private columnexpyr12 As Global.System.Data.DataColumn
            
            Private columnexpyr13 As Global.System.Data.DataColumn
            
            Private columnexpyr14 As Global.System.Data.DataColumn
            
            Private columnexpyr15 As Global.System.Data.DataColumn
            
            Private columnexpyr16 As Global.System.Data.DataColumn
            
            Private columnexpyr17 As Global.System.Data.DataColumn
            
            Private columnexpyr18 As Global.System.Data.DataColumn
            
            Private columnexpyr19 As Global.System.Data.DataColumn
            
            Private columnexpyr20 As Global.System.Data.DataColumn
            
            Private columnexpyr21 As Global.System.Data.DataColumn
            
            Private columnexpyr22 As Global.System.Data.DataColumn
            
            Private columnexpyr23 As Global.System.Data.DataColumn
            
            Private columnexpyr24 As Global.System.Data.DataColumn
            
            Private columnexpyr25 As Global.System.Data.DataColumn
            
            Private columnexpyr26 As Global.System.Data.DataColumn
            
            Private columnexpyr27 As Global.System.Data.DataColumn
            
            Private columnexpyr28 As Global.System.Data.DataColumn
            
            Private columnexpyr29 As Global.System.Data.DataColumn
            
            Private columnexpyr30 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets TableName first, then builds the schema between BeginInit and EndInit, so the
            ''' table is in initialization mode while InitClass runs and leaves it only once that
            ''' call has returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RAMEclGenerate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, such as one read into a plain
            ''' DataSet; columns and rows are not copied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' TableName is always taken from the source, whatever its DataSet holds.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; when they match, this table is left unset so that
                ' it follows whatever DataSet it joins. These checks read table.DataSet, so the
                ' source table must belong to a DataSet or a NullReferenceException follows.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form. Two cultures with the same name, for
                ' example en-US on both sides, count as equal, and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' InitVars runs after the base constructor has restored the table from the
                ' serialized data, so it works on the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every column property below, this returns the stored DataColumn without any
            ''' lookup. Callers can use the column object for row access instead of a string name,
            ''' which avoids repeated name resolution.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property facilitycodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfacilitycode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property isinColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnisin
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property stockcodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnstockcode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property origindateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnorigindate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property originexposureColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnoriginexposure
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property effectiveinterestrateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columneffectiveinterestrate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currentexposureColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncurrentexposure
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property collateraltypeidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncollateraltypeid
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property collateralvalueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncollateralvalue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property lgdoverideColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnlgdoveride
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property creditstageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreditstage
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property manualratingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmanualrating
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property manualratingagencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmanualratingagency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property maturitydateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmaturitydate
                End Get
            End Property
            
            ''' <summary>
            ''' expyr1Column through expyr30Column follow the same pattern, one property per field
            ''' in ascending order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr6Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr6
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr7Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr7
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr8Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr8
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr9Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr9
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr10Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr10
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr11Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr11
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr12Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr12
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr13Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr13
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr14Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr14
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr15Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr15
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr16Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr16
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr17Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr17
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr18Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr18
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr19Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr19
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr20Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr20
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr21Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr21
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr22Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr22
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr23Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr23
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr24Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr24
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr25Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr25
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr26Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr26
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr27Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr27
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr28Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr28
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr29Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr29
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property expyr30Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnexpyr30
                End Get
            End Property
            
            ''' <summary>
            ''' Count mirrors Rows.Count, which includes rows in the Deleted state until changes are
            ''' accepted. Browsable(false) keeps it out of designer property grids.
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
            ''' Indexes by position in Rows, so it uses the same ordering as Count and includes
            ''' deleted rows. An index outside 0 to Count minus 1 throws an IndexOutOfRangeException
            ''' from the row collection, and the cast requires every row in Rows to be an
            ''' sp_RAMEclGenerateRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RAMEclGenerateRow
                Get
                    Return CType(Me.Rows(index),sp_RAMEclGenerateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events pair with the DataTable row events: Changing and Deleting
            ''' precede the operation, and Changed and Deleted follow it. All of them use the
            ''' sp_RAMEclGenerateRowChangeEventHandler delegate, so handlers are written against
            ''' that delegate's signature rather than DataRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowChanging As sp_RAMEclGenerateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowChanged As sp_RAMEclGenerateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowDeleting As sp_RAMEclGenerateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowDeleted As sp_RAMEclGenerateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
