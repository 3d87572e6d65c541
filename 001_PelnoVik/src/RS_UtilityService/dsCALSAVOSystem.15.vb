' Defines two typed data tables inside the dsCALSAVOSystem DataSet: the rest of
' LorvoVexRollPendingListViewDataTable, and spSelectRollPendingListDataTable, which has seven
' read-only columns. In spSelectRollPendingListDataTable, a new table builds its columns in
' InitClass. A cloned or deserialized table instead gets its column fields from InitVars, which
' looks the columns up by name. Each table overrides the base row notifications and re-raises them
' as strongly typed events, but only when a handler is attached. GetTypedTableSchema describes a
' table for XML serialization and adds the DataSet schema to the caller's schema set unless a
' byte-identical schema with the same target namespace is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UtilityService
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexRollPendingListViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexRollPendingListViewRow)
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, so that base code which builds row
        ''' arrays produces LorvoVexRollPendingListViewRow elements rather than plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexRollPendingListViewRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first, so ordinary RowChanged subscribers and internal bookkeeping
        ''' see the change before the typed event. The cast assumes every row in this table is a
        ''' LorvoVexRollPendingListViewRow; any other row type would raise InvalidCastException
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden backing field is tested so that no event-args object is built when nobody
            ' has subscribed.
            If (Not (Me.LorvoVexRollPendingListViewRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexRollPendingListViewRowChanged(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed, and an exception thrown by a typed handler
        ''' propagates out of the base change, so the edit does not take effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexRollPendingListViewRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexRollPendingListViewRowChanging(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted, so handlers should not read current values
        ''' from e.Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexRollPendingListViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexRollPendingListViewRowDeleted(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion; as with RowChanging, a handler can stop the delete by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexRollPendingListViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexRollPendingListViewRowDeleting(Me, New LorvoVexRollPendingListViewRowChangeEvent(CType(e.Row,LorvoVexRollPendingListViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no deleted-row
        ''' record is left for a later data-adapter update; row.Delete is the call that keeps one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexRollPendingListViewRow(ByVal row As LorvoVexRollPendingListViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Acts as the XML schema provider. It returns a complex type whose content is two
        ''' wildcards plus two fixed attributes, and it makes sure the full DataSet schema is
        ''' present in xs so that the wildcards can be resolved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is created only to read its Namespace and its
            ' serializable schema. No data from it is used.
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            ' The first wildcard allows zero to unlimited elements from the XSD namespace, which
            ' is where an inline schema would appear. Lax processing validates them only where a
            ' matching schema is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element. MaxOccurs is left at its
            ' default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the DataSet namespace and the table type name in the
            ' schema, so a reader can tell which typed table the content belongs to.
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
            ' Schema objects are compared by their serialized bytes rather than by reference,
            ' because an equal schema may already have been added as a different object.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate is then written
                    ' into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate without
                        ' leftover bytes from a longer earlier schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different lengths cannot match, so the byte scan runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes agree. For example,
                            ' with two 1000-byte schemas that first differ at the 40th byte, the
                            ' loop stops with s1.Position at 40, short of 1000, so that candidate
                            ' is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means an identical schema is already in the
                            ' set. The type is returned without adding a duplicate; the Finally
                            ' block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the target namespace is absent or no candidate matched byte for byte,
            ' so the DataSet schema is registered once.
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
        ''' These fields cache the seven columns for the typed accessors. InitClass sets them for a
        ''' newly built table, and InitVars sets them after cloning or deserialization; until one of
        ''' those runs they are Nothing.
        ''' </summary>
        Private columnRollSequence As Global.System.Data.DataColumn
        
        Private columnqRollIndex As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnRollStartDate As Global.System.Data.DataColumn
        
        Private columnRollPair As Global.System.Data.DataColumn
        
        Private columnCycle As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the column setup, so the table's initialization is
        ''' completed in one step after InitClass has added and configured every column.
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
        ''' Copies settings from an untyped table without adding any columns. CaseSensitive, Locale
        ''' and Namespace are copied only when they differ from the owning DataSet's, so values the
        ''' table merely inherits stay inherited. table.DataSet must not be Nothing, or the
        ''' comparisons fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        ''' <summary>
        ''' During deserialization the columns come from the serialized data, so InitVars only
        ''' re-reads the column fields by name instead of building new columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the cached field. That field is Nothing if InitVars found
        ''' no column with the expected name.
        ''' </summary>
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows marked Deleted but not rows that were removed.
        ''' Browsable(false) keeps it out of designer property grids.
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
        ''' Casts the untyped row at the given position. An index outside 0 to Count-1 fails inside
        ''' Rows before the cast is reached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spSelectRollPendingListRow
            Get
                Return CType(Me.Rows(index),spSelectRollPendingListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events. Each one is raised from the matching On... override below, only after
        ''' the base handling has run.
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
        ''' The row should come from NewspSelectRollPendingListRow on this table. A row that already
        ''' belongs to a table is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspSelectRollPendingListRow(ByVal row As spSelectRollPendingListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The array positions must follow the column order set in InitClass. For example, (3, 7,
        ''' "F1", "S1", d, 2, 1) stores 3 in RollSequence, 7 in qRollIndex, "F1" in qFundCode, "S1"
        ''' in qStockCode, d in RollStartDate, 2 in RollPair and 1 in Cycle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspSelectRollPendingListRow(ByVal RollSequence As Integer, ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal RollPair As Integer, ByVal Cycle As Integer) As spSelectRollPendingListRow
            Dim rowspSelectRollPendingListRow As spSelectRollPendingListRow = CType(Me.NewRow,spSelectRollPendingListRow)
            Dim columnValuesArray() As Object = New Object() {RollSequence, qRollIndex, qFundCode, qStockCode, RollStartDate, RollPair, Cycle}
            ' The values are assigned while the row is still detached, which is when the read-only
            ' columns still accept values. A qFundCode longer than 15 characters or a qStockCode
            ' longer than 50 characters is rejected here.
            rowspSelectRollPendingListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspSelectRollPendingListRow)
            Return rowspSelectRollPendingListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone produces its instance through CreateInstance and copies the schema.
            ' InitVars then points the cached fields at the clone's own columns, so the accessors
            ' do not return columns belonging to the original table.
            Dim cln As spSelectRollPendingListDataTable = CType(MyBase.Clone,spSelectRollPendingListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by base DataTable operations such as Clone, so that copies are this typed class
        ''' rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spSelectRollPendingListDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up columns by their exact names. A renamed or missing column leaves the matching
        ''' field Nothing instead of raising an error.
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
            Me.columnCycle = MyBase.Columns("Cycle")
        End Sub
        
        ''' <summary>
        ''' Column order fixes the ItemArray positions: RollSequence 0, qRollIndex 1, qFundCode 2,
        ''' qStockCode 3, RollStartDate 4, RollPair 5, Cycle 6. Every column is an element-mapped
        ''' column with no expression.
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
            Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle)
            ' All seven columns are read-only, so values are set when a row is created or loaded,
            ' and edits to a row that is already in the table are refused.
            Me.columnRollSequence.ReadOnly = true
            Me.columnqRollIndex.ReadOnly = true
            Me.columnqFundCode.ReadOnly = true
            ' The length limits apply only to the two string columns: qFundCode allows 15
            ' characters and qStockCode allows 50.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnRollStartDate.ReadOnly = true
            Me.columnRollPair.ReadOnly = true
            Me.columnCycle.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row through NewRowFromBuilder. It stays outside Rows until it
        ''' is passed to AddspSelectRollPendingListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspSelectRollPendingListRow() As spSelectRollPendingListRow
            Return CType(Me.NewRow,spSelectRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this override, which is why every row this table creates is an
        ''' spSelectRollPendingListRow and why the casts in the indexer and events hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spSelectRollPendingListRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class so that base code which allocates row arrays uses
        ''' spSelectRollPendingListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spSelectRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, and the typed RowChanged event is raised only when a
        ''' subscriber exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spSelectRollPendingListRowChangedEvent) Is Nothing) Then
                RaiseEvent spSelectRollPendingListRowChanged(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a typed RowChanging handler propagates out of the pending change and
        ''' stops it from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spSelectRollPendingListRowChangingEvent) Is Nothing) Then
                RaiseEvent spSelectRollPendingListRowChanging(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is already marked deleted, so handlers should read only its
        ''' original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spSelectRollPendingListRowDeletedEvent) Is Nothing) Then
                RaiseEvent spSelectRollPendingListRowDeleted(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A typed RowDeleting handler can block the delete by throwing before the row state
        ''' changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spSelectRollPendingListRowDeletingEvent) Is Nothing) Then
                RaiseEvent spSelectRollPendingListRowDeleting(Me, New spSelectRollPendingListRowChangeEvent(CType(e.Row,spSelectRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately instead of marking it Deleted, so a later data-adapter
        ''' update gets no deleted-row record for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespSelectRollPendingListRow(ByVal row As spSelectRollPendingListRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
