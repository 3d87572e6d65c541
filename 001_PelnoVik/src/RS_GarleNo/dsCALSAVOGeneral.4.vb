' Defines two strongly typed tables nested in the dsCALSAVOGeneral DataSet: a lookup table whose
' column setup is empty, and a report table with two required string columns capped at 50
' characters. Typed Add overloads fill a row's ItemArray and append it to Rows, while NewRow-based
' helpers hand back detached rows for the caller to fill and add. Column fields are filled by
' InitClass when a table is built fresh and are re-read by name through InitVars after cloning or
' deserialization. Row change and delete notifications run through the base DataTable first and
' are then raised again as typed events. A shared schema method describes the table for XML
' serialization and registers the DataSet's schema in the caller's schema set unless a byte
' comparison finds it is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIORepWizLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORepWizLookUpRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting below, after the base class has raised its untyped
            ''' RowDeleting event, with the row cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizLookUpRowDeleting As paaDORDAVIORepWizLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted below, once the row has been marked deleted and the base
            ''' RowDeleted handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizLookUpRowDeleted As paaDORDAVIORepWizLookUpRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIORepWizLookUpRow(ByVal row As paaDORDAVIORepWizLookUpRow)
                ' The row must have come from this table's NewRow. Adding a row that already
                ' belongs to a table makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORepWizLookUpRow() As paaDORDAVIORepWizLookUpRow
                ' NewRow goes through NewRowFromBuilder, which builds a
                ' paaDORDAVIORepWizLookUpRow. That is why this cast holds.
                Dim rowpaaDORDAVIORepWizLookUpRow As paaDORDAVIORepWizLookUpRow = CType(Me.NewRow,paaDORDAVIORepWizLookUpRow)
                ' A zero-length array, because InitClass for this table defines no columns.
                ' Assigning it through ItemArray leaves every column at its default value.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpaaDORDAVIORepWizLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIORepWizLookUpRow)
                Return rowpaaDORDAVIORepWizLookUpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone makes the new table through CreateInstance and copies the schema
                ' but not the rows. InitVars then refreshes the clone's cached column references.
                Dim cln As paaDORDAVIORepWizLookUpDataTable = CType(MyBase.Clone,paaDORDAVIORepWizLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable.Clone and Copy call this, so a clone is this typed class rather than a
                ' plain DataTable. Without it, the cast in Clone would fail.
                Return New paaDORDAVIORepWizLookUpDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not yet in Rows. The caller fills it and passes it to
            ''' AddpaaDORDAVIORepWizLookUpRow to make it part of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORepWizLookUpRow() As paaDORDAVIORepWizLookUpRow
                Return CType(Me.NewRow,paaDORDAVIORepWizLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every DataRow that NewRow creates for this table comes from here. That is what
                ' lets the event overrides below cast e.Row to the typed row.
                Return New paaDORDAVIORepWizLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table holds, so row arrays it allocates
                ' match the typed row class.
                Return GetType(paaDORDAVIORepWizLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call goes first, so handlers on the untyped RowChanged event run before
                ' the typed event below.
                MyBase.OnRowChanged(e)
                ' Checking the event's backing field first means no typed event-args object is
                ' built when nobody has subscribed.
                If (Not (Me.paaDORDAVIORepWizLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowChanged(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed. An exception thrown by a base or typed
                ' handler here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowChanging(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs, the row's state is Deleted. Typed handlers should not
                ' read its current column values, only its original ones.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowDeleted(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked deleted, so handlers still see its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowDeleting(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORepWizLookUpRow(ByVal row As paaDORDAVIORepWizLookUpRow)
                ' Rows.Remove drops the row from the collection at once, as Delete followed by
                ' AcceptChanges would. No deleted-state row remains for an adapter to send as a
                ' delete.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XmlSchemaProviderAttribute asks for when this table
                ' is serialized on its own. The body is two wildcard elements plus two fixed
                ' attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema. None of its tables are used.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' zero or more, which leaves room for an inline schema. Lax means they are
                ' validated only when a matching declaration is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes one element from the DataSet diffgram namespace, which
                ' carries the row data. MinOccurs 1 makes it required, and MaxOccurs stays at its
                ' default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace and tableTypeName attributes lets a reader tell which
                ' DataSet namespace and which typed table class the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORepWizLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema gets registered in xs. The steps below avoid adding a second
                ' copy when xs already holds a schema for the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas sharing the DataSet's target namespace are candidates. If none
                ' exist, the method goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is rewritten
                        ' into s2 after it is truncated to zero, so s2 never keeps bytes from the
                        ' previous candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            ' For example, a 1,200-byte candidate against a 1,180-byte DataSet
                            ' schema is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop stops at the
                                ' end of s1 or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts the schema as already present, so
                                ' the method returns without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit, including the early Return inside
                        ' the loop and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when xs had no schema for the target namespace, or when none of those
                ' schemas passed the comparison above.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            
            ''' <summary>
            ''' Cached references to the two columns, set by InitClass for a new table and by
            ''' InitVars after cloning or deserialization. The typed column properties return
            ''' Nothing until one of those has run.
            ''' </summary>
            Private columnqRepID As Global.System.Data.DataColumn
            
            Private columnRepDesc As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit wrap InitClass, so the column setup is applied as one
                ' initialization step.
                MyBase.New
                Me.TableName = "paaDORDAVIORepWizCALSAVOSelectUngroupReportID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies settings from a plain table. Case sensitivity, locale and namespace are
                ' set only where they differ from the source's DataSet, so matching values keep
                ' following the DataSet. table.DataSet must not be Nothing, or these comparisons
                ' throw.
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit. Columns and rows are not copied here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns and rows from the serialized data.
                ' InitVars then re-reads the column fields by name, because InitClass is not
                ' called on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRepID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RepDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRepDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same as Rows.Count. Browsable(false) keeps it out of designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Get
                    ' Indexes Rows directly, so an index outside 0 to Count minus 1 throws rather
                    ' than returning Nothing.
                    Return CType(Me.Rows(index),paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanging As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanged As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleting As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleted As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal row As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                ' Appends a row built with NewpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow.
                ' Both columns disallow nulls, so a row left without values is rejected when it is
                ' added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal qRepID As String, ByVal RepDesc As String) As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Dim rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow = CType(Me.NewRow,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                ' The values are placed in the same order the columns were added in InitClass:
                ' qRepID first, then RepDesc. Swapping the arguments stores them in the wrong
                ' columns without any error.
                Dim columnValuesArray() As Object = New Object() {qRepID, RepDesc}
                ' Setting ItemArray checks each value against its column, so a RepDesc of 51
                ' characters is refused by the 50-character MaxLength.
                rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                Return rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable = CType(MyBase.Clone,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
                ' Refreshes the two column fields so they point at the clone's own qRepID and
                ' RepDesc columns, found by name.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Clone and Copy depend on this returning the typed class. The new instance builds
                ' its columns through the parameterless constructor.
                Return New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups are by column name, so renaming a column in InitClass without
                ' changing these strings leaves the field set to Nothing.
                Me.columnqRepID = MyBase.Columns("qRepID")
                Me.columnRepDesc = MyBase.Columns("RepDesc")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns hold strings and map to XML elements rather than attributes when
                ' the table is written as XML.
                Me.columnqRepID = New Global.System.Data.DataColumn("qRepID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepID)
                Me.columnRepDesc = New Global.System.Data.DataColumn("RepDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRepDesc)
                ' Both columns are required and limited to 50 characters. An empty string still
                ' passes, since only DBNull is refused.
                Me.columnqRepID.AllowDBNull = false
                Me.columnqRepID.MaxLength = 50
                Me.columnRepDesc.AllowDBNull = false
                Me.columnRepDesc.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow() As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                ' Returns a detached row that must be filled with both values before it is passed
                ' to the single-row Add overload.
                Return CType(Me.NewRow,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
