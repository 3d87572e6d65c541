' Declares typed DataSet tables built on TypedTableBase. Both tables wrap the base row events in
' typed events and cast each row to their own row class. The pending list view table also supplies
' the XML schema type, adding the DataSet schema to the caller's schema set only when no
' byte-identical copy is already there. The spSelectRollPendingList table creates six read-only
' columns once in InitClass and keeps them in fields. InitVars looks those columns up again by
' name after Clone or deserialization, because those paths do not go through InitClass.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexRollPendingListViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexRollPendingListViewRow)
        
        ''' <summary>
        ''' Tells the base table which row class it holds. Typed rows from NewRow and from
        ''' enumeration rely on this matching the row class the table actually builds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected  Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexRollPendingListViewRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so the standard RowChanged event fires before the typed one.
        ''' CType throws InvalidCastException if a row of another class ever reaches this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected  Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LorvoVexRollPendingListViewRowChanged(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. A handler that throws here stops the change,
        ''' because the exception passes back through MyBase.OnRowChanging's caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected  Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LorvoVexRollPendingListViewRowChanging(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted. Reading its current column values at this
        ''' point raises DeletedRowInaccessibleException, so handlers should use e.Action or
        ''' original values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected  Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LorvoVexRollPendingListViewRowDeleted(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected  Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LorvoVexRollPendingListViewRowDeleting(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted. An adapter update
        ''' therefore never sees it as a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexRollPendingListViewRow(ByVal row As LorvoVexRollPendingListViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table in XML. The type has an open sequence
        ''' of schema and diffgram content plus two fixed attributes naming the DataSet namespace
        ''' and the table type. As a side effect, it registers the DataSet's own schema in xs if an
        ''' identical one is not already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema.
            ' No data from it is used.
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            ' Wildcard for inline XML Schema content: zero to unbounded elements, validated laxly,
            ' so an embedded schema may be present or absent.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Wildcard for diffgram content with MinOccurs 1. MaxOccurs is left at its default of
            ' one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values let a consumer of the schema match the element to this
            ' DataSet namespace and this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexRollPendingListViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison runs only when xs already holds schemas for the same target namespace.
            ' Otherwise the code falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and reused as the reference
                    ' for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written. Without this, bytes
                        ' left over from a longer earlier schema would corrupt the length test and
                        ' the byte comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap pre-check. Schemas of different length cannot be
                        ' byte-identical, so the byte loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte by byte and stops at the first mismatch. With 10-byte
                            ' streams that differ at index 3, both positions end at 4, which is
                            ' not 10, so there is no match. If all bytes are equal, s1.Position
                            ' reaches 10, and AndAlso prevents any read past the end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without adding a duplicate to xs.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit: after the early return, after the
                    ' loop, or when Write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace, or none of the candidates is
            ' byte-identical to this one. In the second case another schema for the same namespace
            ' is added beside the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spSelectRollPendingListDataTable
        Inherits Global.System.Data.TypedTableBase(Of spSelectRollPendingListRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass on normal construction and by InitVars on the
        ''' clone and deserialization paths. Until one of these runs, the typed column properties
        ''' return Nothing.
        ''' </summary>
        Private columnRollSequence As Global.System.Data.DataColumn
        
        Private columnqRollIndex As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnRollStartDate As Global.System.Data.DataColumn
        
        Private columnRollPair As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket column creation, so the columns are added as one
        ''' initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spSelectRollPendingList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table settings from an existing table but creates no columns, because InitClass
        ''' is not called. table.DataSet must not be Nothing, or the comparisons below throw a
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the source
            ' DataSet. Otherwise they stay unset and follow whatever DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their name strings, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not
            ' inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization restores the columns through the base constructor. InitVars then binds
        ''' the typed fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RollSequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRollIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRollIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RollStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RollPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollPair
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers with Browsable(false). It reports the number of rows in Rows,
        ''' including rows marked Deleted that have not been accepted yet.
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
        ''' An index outside 0 to Count minus 1 throws from the Rows collection. The cast relies on
        ''' every row being the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spSelectRollPendingListRow
            Get
                Return CType(Me.Rows(index),spSelectRollPendingListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the four base row events. They are raised from the On-overrides
        ''' below, after the base handlers run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSelectRollPendingListRowChanging As spSelectRollPendingListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSelectRollPendingListRowChanged As spSelectRollPendingListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSelectRollPendingListRowDeleting As spSelectRollPendingListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSelectRollPendingListRowDeleted As spSelectRollPendingListRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewspSelectRollPendingListRow. A row that already belongs to a
        ''' table is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspSelectRollPendingListRow(ByVal row As spSelectRollPendingListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position in column order. For example, (1, 2, "F1", "S1", someDate,
        ''' 3) sets RollSequence to 1 and RollPair to 3. A fund code longer than 15 characters is
        ''' rejected by that column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspSelectRollPendingListRow(ByVal RollSequence As Integer, ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal RollPair As Integer) As spSelectRollPendingListRow
            Dim rowspSelectRollPendingListRow As spSelectRollPendingListRow = CType(Me.NewRow,spSelectRollPendingListRow)
            Dim columnValuesArray() As Object = New Object() {RollSequence, qRollIndex, qFundCode, qStockCode, RollStartDate, RollPair}
            ' Assigning ItemArray to the still-detached row fills all six columns before Rows.Add.
            ' At that point the ReadOnly flags do not yet block the values.
            rowspSelectRollPendingListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspSelectRollPendingListRow)
            Return rowspSelectRollPendingListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the structure through CreateInstance, but the clone's column
            ' fields start as Nothing. InitVars binds them to the copied columns by name.
            Dim cln As spSelectRollPendingListDataTable = CType(MyBase.Clone,spSelectRollPendingListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base Clone and copy operations an instance of this typed class rather than a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spSelectRollPendingListDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its exact name. If a column is missing, for instance after a
        ''' schema change, the matching field is Nothing rather than raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRollSequence = MyBase.Columns("RollSequence")
            Me.columnqRollIndex = MyBase.Columns("qRollIndex")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnRollStartDate = MyBase.Columns("RollStartDate")
            Me.columnRollPair = MyBase.Columns("RollPair")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added fixes the ItemArray positions that the value-based
        ''' Add overload depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRollSequence = New Global.System.Data.DataColumn("RollSequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollSequence)
            Me.columnqRollIndex = New Global.System.Data.DataColumn("qRollIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRollIndex)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnRollStartDate = New Global.System.Data.DataColumn("RollStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollStartDate)
            Me.columnRollPair = New Global.System.Data.DataColumn("RollPair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollPair)
            ' All six columns are ReadOnly. Once a row is in the table, changing any of its values
            ' through the row raises ReadOnlyException.
            Me.columnRollSequence.ReadOnly = true
            Me.columnqRollIndex.ReadOnly = true
            Me.columnqFundCode.ReadOnly = true
            ' MaxLength limits qFundCode to 15 characters and qStockCode to 50.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnRollStartDate.ReadOnly = true
            Me.columnRollPair.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' The new row carries this table's schema but stays detached until it is passed to
        ''' AddspSelectRollPendingListRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspSelectRollPendingListRow() As spSelectRollPendingListRow
            Return CType(Me.NewRow,spSelectRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow, so every row this table creates is an spSelectRollPendingListRow,
        ''' which is what the casts in this class rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spSelectRollPendingListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spSelectRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' The base call first, then the typed event with the same action, such as Add or Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spSelectRollPendingListRowChanged(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' A handler that throws here cancels the pending change before it is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spSelectRollPendingListRowChanging(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is already marked Deleted here, so handlers should not read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spSelectRollPendingListRowDeleted(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the row's values are still readable, before the deletion takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent spSelectRollPendingListRowDeleting(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately, so no deletion is recorded for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespSelectRollPendingListRow(ByVal row As spSelectRollPendingListRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
