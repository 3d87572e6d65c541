' Two typed ADO.NET tables are defined here: one holding index-return rows and one holding
' special-index setup rows, each a TypedTableBase. Each table builds its columns, keeps them in
' private fields, and exposes them through the ...Column properties. Rows are created through
' NewRow, filled, and then attached with an Add method, and Remove takes them out again. The base
' row-change and row-delete notifications are raised again as typed events that carry the typed
' row. After cloning or deserialization, InitVars looks the columns up again by name, so the
' fields and the Columns collection must keep the same names. GetTypedTableSchema supplies the XML
' schema used when a table is serialized on its own.
Option Strict Off
Option Explicit On


Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexIndexTrnCalcIndexReturnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexIndexTrnCalcIndexReturnRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IndexReturnColumn() As Global.System.Data.DataColumn
                Get
                    ' InitClass sets this field when the table is built, and InitVars sets it
                    ' again after cloning, so this returns the column object that belongs to this
                    ' table instance.
                    Return Me.columnIndexReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) keeps Count out of designer property grids. The value is
                    ' Rows.Count, so rows marked Deleted but not yet accepted are counted, while
                    ' detached rows from NewpLorvoVexIndexTrnCalcIndexReturnRow are not counted
                    ' until they are added.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexIndexTrnCalcIndexReturnRow
                Get
                    ' An index outside 0 to Count - 1 makes Rows(index) throw
                    ' IndexOutOfRangeException before any cast is attempted.
                    Return CType(Me.Rows(index),pLorvoVexIndexTrnCalcIndexReturnRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexIndexTrnCalcIndexReturnRow(ByVal row As pLorvoVexIndexTrnCalcIndexReturnRow)
                ' The row must come from this table's NewRow and must still be detached, because
                ' Rows.Add rejects a row that belongs to another table or is already in this one.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexIndexTrnCalcIndexReturnRow(ByVal ValDate As Date, ByVal LastValDate As Date, ByVal qIndexBenchmark As String, ByVal IndexFlag As String, ByVal IndexReturn As Double) As pLorvoVexIndexTrnCalcIndexReturnRow
                Dim rowpLorvoVexIndexTrnCalcIndexReturnRow As pLorvoVexIndexTrnCalcIndexReturnRow = CType(Me.NewRow,pLorvoVexIndexTrnCalcIndexReturnRow)
                ' The array order must match the column order built in InitClass: ValDate,
                ' LastValDate, qIndexBenchmark, IndexFlag, IndexReturn. For example, passing (d1,
                ' d0, "B1", "Y", 0.025) puts 0.025 at position 4, which is IndexReturn. Reordering
                ' the columns in InitClass would move values into the wrong columns or cause
                ' type-conversion failures.
                Dim columnValuesArray() As Object = New Object() {ValDate, LastValDate, qIndexBenchmark, IndexFlag, IndexReturn}
                ' Setting ItemArray converts each value to its column's type. A value that cannot
                ' be converted, or text longer than a column's MaxLength, fails before the row
                ' becomes part of the table.
                rowpLorvoVexIndexTrnCalcIndexReturnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexIndexTrnCalcIndexReturnRow)
                ' The returned row is the same object that is now in Rows, so the caller can read
                ' it or keep working with it.
                Return rowpLorvoVexIndexTrnCalcIndexReturnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the structure (columns and constraints) into a new instance
                ' obtained from CreateInstance. It does not copy any rows.
                Dim cln As pLorvoVexIndexTrnCalcIndexReturnDataTable = CType(MyBase.Clone,pLorvoVexIndexTrnCalcIndexReturnDataTable)
                ' The clone's cached column fields must be pointed at the clone's own columns.
                ' Without this, properties such as IndexReturnColumn on the clone would not return
                ' the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone, and Copy through it, call this method to get an empty table of
                ' the same typed class. If a plain DataTable were returned, the cast in Clone
                ' would fail.
                Return New pLorvoVexIndexTrnCalcIndexReturnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is looked up by name in the existing Columns collection rather than
                ' created anew. A name that is not present yields Nothing, so renaming a column in
                ' InitClass needs the same change here.
                Me.columnValDate = MyBase.Columns("ValDate")
                Me.columnLastValDate = MyBase.Columns("LastValDate")
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
                Me.columnIndexFlag = MyBase.Columns("IndexFlag")
                Me.columnIndexReturn = MyBase.Columns("IndexReturn")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are created and added in a fixed order that the value array in the
                ' Add overload depends on. MappingType.Element writes each value as a child
                ' element in XML.
                Me.columnValDate = New Global.System.Data.DataColumn("ValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValDate)
                Me.columnLastValDate = New Global.System.Data.DataColumn("LastValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValDate)
                Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                Me.columnIndexFlag = New Global.System.Data.DataColumn("IndexFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIndexFlag)
                Me.columnIndexReturn = New Global.System.Data.DataColumn("IndexReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIndexReturn)
                ' ValDate, LastValDate and IndexReturn are read-only, which restricts later edits
                ' of these values through a row. The Add overload still supplies them when the row
                ' is created.
                Me.columnValDate.ReadOnly = true
                Me.columnLastValDate.ReadOnly = true
                ' A row whose benchmark is null cannot be added.
                ' AddpLorvoVexIndexTrnCalcIndexReturnRow therefore needs a non-null qIndexBenchmark.
                Me.columnqIndexBenchmark.AllowDBNull = false
                ' Text longer than MaxLength is rejected with an ArgumentException rather than
                ' truncated. For example, a qIndexBenchmark of 21 characters or an IndexFlag of 2
                ' characters is refused.
                Me.columnqIndexBenchmark.MaxLength = 20
                Me.columnIndexFlag.MaxLength = 1
                Me.columnIndexReturn.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexIndexTrnCalcIndexReturnRow() As pLorvoVexIndexTrnCalcIndexReturnRow
                ' NewRow returns a detached row. It only becomes part of Rows after
                ' AddpLorvoVexIndexTrnCalcIndexReturnRow.
                Return CType(Me.NewRow,pLorvoVexIndexTrnCalcIndexReturnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Overriding this makes NewRow and row loading produce
                ' pLorvoVexIndexTrnCalcIndexReturnRow. The casts in NewRow and in the event handlers
                ' depend on it.
                Return New pLorvoVexIndexTrnCalcIndexReturnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' This reports the typed row class to the base DataTable, which uses it wherever
                ' it needs the row type, for example when it builds arrays of rows.
                Return GetType(pLorvoVexIndexTrnCalcIndexReturnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event see the
                ' change before the typed handlers do. The typed arguments are only allocated when
                ' the typed event has subscribers.
                MyBase.OnRowChanged(e)
                ' pLorvoVexIndexTrnCalcIndexReturnRowChangedEvent is the backing delegate of the
                ' typed event; Nothing means no handler is attached.
                If (Not (Me.pLorvoVexIndexTrnCalcIndexReturnRowChangedEvent) Is Nothing) Then
                    ' e.Action, such as Add, Change or Commit, is passed to the typed event
                    ' unchanged.
                    RaiseEvent pLorvoVexIndexTrnCalcIndexReturnRowChanged(Me, New pLorvoVexIndexTrnCalcIndexReturnRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnCalcIndexReturnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This uses the same order as OnRowChanged, but it fires before the change is
                ' applied. A handler that throws here therefore stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexIndexTrnCalcIndexReturnRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexIndexTrnCalcIndexReturnRowChanging(Me, New pLorvoVexIndexTrnCalcIndexReturnRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnCalcIndexReturnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This is raised after a row is marked Deleted. The typed arguments still carry
                ' the row, but reading its current values then fails because a deleted row has no
                ' current version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexIndexTrnCalcIndexReturnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexIndexTrnCalcIndexReturnRowDeleted(Me, New pLorvoVexIndexTrnCalcIndexReturnRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnCalcIndexReturnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This is raised before the deletion takes effect, while the row's current values
                ' can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexIndexTrnCalcIndexReturnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexIndexTrnCalcIndexReturnRowDeleting(Me, New pLorvoVexIndexTrnCalcIndexReturnRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnCalcIndexReturnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexIndexTrnCalcIndexReturnRow(ByVal row As pLorvoVexIndexTrnCalcIndexReturnRow)
                ' Rows.Remove takes the row out of the table at once, with the same effect as
                ' Delete followed by AcceptChanges. No Deleted row is left behind to be sent later
                ' as a database delete.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table's XML shape: any number of
                ' elements from the XML Schema namespace, then a diffgram element, plus two fixed
                ' attributes for the namespace and tableTypeName.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance provides both the namespace value and the full dataset
                ' schema, so the table's schema comes from the whole dataset definition.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make this part optional and
                ' unbounded. Both are Decimal because schema particle occurrence counts are
                ' Decimal values.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram part must appear at least once. Lax processing validates its
                ' content only where a matching schema is known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values tie the XML to this dataset's namespace and to the
                ' table class name set below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexIndexTrnCalcIndexReturnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The rest of the method decides whether this dataset schema is already present in
                ' xs or still has to be added.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds a schema with the same target
                ' namespace. Otherwise the dataset schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each existing schema in the
                        ' namespace is then written into s2, which SetLength(0) empties before
                        ' every write so each comparison starts fresh.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas of a
                            ' different size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first unequal byte or when s1 is
                                ' exhausted, and AndAlso keeps ReadByte from being called once s1
                                ' is at its end. For example, two 100-byte streams that differ at
                                ' byte 40 leave s1.Position at 41, not 100, so the next schema is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop reaches the end of s1, the schema is treated as
                                ' already present, and the type is returned without adding a
                                ' second copy to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' early from inside the loop or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when no schema shares the namespace or none of them
                ' matched. Adding dsSchema registers the dataset schema in xs alongside the
                ' returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexSpecialIndexCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexSpecialIndexCalsavoRow)
            
            ''' <summary>
            ''' Each of the fourteen fields caches one DataColumn of this table, and the matching
            ''' ...Column property returns it.
            ''' </summary>
            Private columnqIndexBenchmark As Global.System.Data.DataColumn
            
            Private columnqIndexType As Global.System.Data.DataColumn
            
            Private columnInceptionDate As Global.System.Data.DataColumn
            
            Private columnFinancialYearEnd As Global.System.Data.DataColumn
            
            Private columnBenchmarkPlus As Global.System.Data.DataColumn
            
            Private columnRoundDec As Global.System.Data.DataColumn
            
            Private columnSubIndexA As Global.System.Data.DataColumn
            
            Private columnRateA As Global.System.Data.DataColumn
            
            Private columnSubIndexB As Global.System.Data.DataColumn
            
            Private columnRateB As Global.System.Data.DataColumn
            
            Private columnSubIndexC As Global.System.Data.DataColumn
            
            Private columnRateC As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs. It is the name under which the
                ' table is placed in a dataset and written to XML.
                Me.TableName = "LorvoVexSpecialIndexCalsavo"
                ' BeginInit and EndInit bracket InitClass, so the table stays in initialization
                ' mode while its columns and settings are defined.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' This constructor copies only table-level settings from another table. It does
                ' not copy columns or rows.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its dataset. Where they match, for example when both use en-US, the
                ' value is left unset, so the new table follows the dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, which is the culture name, so two
                ' CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table's columns and rows from the serialized
                ' data. InitVars then runs so that the cached column fields refer to the restored
                ' columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexBenchmarkColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other ...Column properties below, this returns the cached column
                    ' object, so callers can refer to the column without using its name as a
                    ' string.
                    Return Me.columnqIndexBenchmark
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIndexType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InceptionDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInceptionDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FinancialYearEndColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFinancialYearEnd
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BenchmarkPlusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBenchmarkPlus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundDecColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundDec
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubIndexAColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubIndexA
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateAColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRateA
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubIndexBColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubIndexB
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateBColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRateB
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubIndexCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubIndexC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRateC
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
                    ' This is the same as Rows.Count, so rows marked Deleted but not yet accepted
                    ' are included in the count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexSpecialIndexCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 makes Rows(index) throw
                    ' IndexOutOfRangeException. Otherwise the row is returned as a
                    ' LorvoVexSpecialIndexCalsavoRow.
                    Return CType(Me.Rows(index),LorvoVexSpecialIndexCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
