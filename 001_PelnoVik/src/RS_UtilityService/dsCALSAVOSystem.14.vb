' Defines typed tables for pending roll records, keyed by the three columns qRollIndex, qFundCode
' and qStockCode together. When a table is built new, InitClass creates its columns and
' constraints. After cloning or deserialization, InitVars instead looks up the existing columns by
' name and stores them in the cached column fields. The list table's base row events are re-raised
' as typed events. GetTypedTableSchema gives the XML serializer a schema for the table and adds
' the dataset schema to the set only when no byte-identical copy is already there. The view table
' has the same seven columns plus RollIndexDesc, the only column in it that accepts DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexRollPendingListRow)
            
            ''' <summary>
            ''' Points the cached column fields at columns that already exist, looking each one up
            ''' by name. This is for tables whose columns came from the base class rather than from
            ''' InitClass. A name that is not in Columns leaves its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRollIndex = MyBase.Columns("qRollIndex")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnRollStartDate = MyBase.Columns("RollStartDate")
                Me.columnLastTriggerFrom = MyBase.Columns("LastTriggerFrom")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Runs once for a table built new. It creates the seven columns in a fixed order that
            ''' callers of ItemArray depend on, then sets the key constraint and the per-column
            ''' limits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRollIndex = New Global.System.Data.DataColumn("qRollIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRollIndex)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnRollStartDate = New Global.System.Data.DataColumn("RollStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollStartDate)
                Me.columnLastTriggerFrom = New Global.System.Data.DataColumn("LastTriggerFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastTriggerFrom)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes these three columns the table's primary key, which Rows.Find
                ' needs. Adding a second row with the same three values, for example (2, "F1",
                ' "S1") twice, throws a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRollIndex, Me.columnqFundCode, Me.columnqStockCode}, true))
                Me.columnqRollIndex.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' A string longer than MaxLength is rejected when it is assigned to the column. So
                ' a 16-character fund code fails here, whatever the database would allow.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnRollStartDate.AllowDBNull = false
                Me.columnLastTriggerFrom.AllowDBNull = false
                Me.columnLastTriggerFrom.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns and defaults. The row is not part
            ''' of Rows until it is added. The CType works because NewRowFromBuilder always builds
            ''' the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexRollPendingListRow() As LorvoVexRollPendingListRow
                Return CType(Me.NewRow,LorvoVexRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this hook, so every row this table creates is the typed row
            ''' class rather than a plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexRollPendingListRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates arrays of rows, so those
            ''' arrays can be cast to the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the plain RowChanged event fires before the typed
            ''' one. The typed argument object is only allocated when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexRollPendingListRowChangedEvent) Is Nothing) Then
                    ' The cast assumes e.Row is a typed row, which holds for rows created through
                    ' NewRowFromBuilder.
                    RaiseEvent LorvoVexRollPendingListRowChanged(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed, so typed handlers see the row in its pre-change
            ''' state. An exception thrown from a handler stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexRollPendingListRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexRollPendingListRowChanging(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted. The row object still exists, but reading its
            ''' current values would fail at that point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexRollPendingListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexRollPendingListRowDeleted(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexRollPendingListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexRollPendingListRowDeleting(Me, New LorvoVexRollPendingListRowChangeEvent(CType(e.Row,LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' deleted. A later change-tracking pass will not report it as a deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexRollPendingListRow(ByVal row As LorvoVexRollPendingListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table when it is serialized. The type carries
            ''' fixed attributes naming the dataset namespace and the table type. As a side effect
            ''' it ensures that the dataset's own schema is in xs exactly once, and it returns the
            ''' same type object whether or not that schema was added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read the namespace and the
                ' serializable schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard takes any number of elements from the XML Schema namespace.
                ' This is where an inline schema can appear before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model writes maxOccurs as unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes exactly one element from the diffgram namespace, which
                ' holds the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Checks whether xs already has schemas under this target namespace. If it does,
                ' each one is serialized and compared byte for byte with the dataset schema before
                ' anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. That serialized copy is then
                        ' reused for every candidate comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears s2 so that each candidate is written into an
                            ' empty stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a match without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads byte pairs until the end of s1 or the first difference.
                                ' For example, with two 10-byte streams that differ at index 3,
                                ' the loop reads that pair and stops with Position at 4, which is
                                ' not 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaches the end only when every pair matched. In that
                                ' case the schema is already present and is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or no byte-identical copy of it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexRollPendingListViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexRollPendingListViewRow)
            
            ''' <summary>
            ''' Cached references to the table's columns, filled by InitClass or InitVars. The
            ''' column properties return these fields directly, so they are Nothing if neither
            ''' method has run.
            ''' </summary>
            Private columnqRollIndex As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnRollStartDate As Global.System.Data.DataColumn
            
            Private columnLastTriggerFrom As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnRollIndexDesc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before the columns are built. BeginInit and EndInit wrap the
            ''' column and constraint setup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexRollPendingListView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table. Case sensitivity, locale and
            ''' namespace are copied only when they differ from that table's DataSet, and the locale
            ''' is compared by its string form. The source table must belong to a DataSet, or
            ''' reading table.DataSet fails. No columns are created here, so the column fields stay
            ''' Nothing.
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
            ''' Used when the table is deserialized. The base constructor rebuilds the columns from
            ''' the serialized data, and InitVars then reconnects the cached fields to them by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties, this returns the cached field and does no lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRollIndexColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRollIndex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollStartDateColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnRollStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastTriggerFromColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastTriggerFrom
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollIndexDescColumn As Global.System.Data.DataColumn
                Get
                    Return Me.columnRollIndexDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked deleted that have not yet been accepted. The
            ''' Browsable(False) attribute hides this property from designers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Index runs from 0 to Count - 1, and indexes outside that range are rejected by Rows.
            ''' The cast assumes the row was created by this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexRollPendingListViewRow
                Get
                    Return CType(Me.Rows(index),LorvoVexRollPendingListViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events. A handler receives the table and an argument object whose row is
            ''' already of the view's row type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowChanging As LorvoVexRollPendingListViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowChanged As LorvoVexRollPendingListViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowDeleting As LorvoVexRollPendingListViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListViewRowDeleted As LorvoVexRollPendingListViewRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add applies the key constraint and the non-null rules at this point, so an
            ''' invalid row fails when it is added, not when it is saved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexRollPendingListViewRow(ByVal row As LorvoVexRollPendingListViewRow)
                ' The row must come from NewLorvoVexRollPendingListViewRow on this table. A row that
                ' already belongs to another table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are placed in column order through ItemArray, so the argument order must
            ''' match the order of columns in InitClass. For example, swapping qFundCode and
            ''' qStockCode stores each value in the other's column. A duplicate key or an over-long
            ''' string throws, and the row is not returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexRollPendingListViewRow(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal LastTriggerFrom As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal RollIndexDesc As String) As LorvoVexRollPendingListViewRow
                Dim rowLorvoVexRollPendingListViewRow As LorvoVexRollPendingListViewRow = CType(Me.NewRow,LorvoVexRollPendingListViewRow)
                Dim columnValuesArray() As Object = New Object() {qRollIndex, qFundCode, qStockCode, RollStartDate, LastTriggerFrom, KeyInDate, KeyInBy, RollIndexDesc}
                rowLorvoVexRollPendingListViewRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexRollPendingListViewRow)
                Return rowLorvoVexRollPendingListViewRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key set in InitClass. The key values must be
            ''' given in the order index, fund code, stock code. Returns Nothing when no row
            ''' matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRollIndexqFundCodeqStockCode(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String) As LorvoVexRollPendingListViewRow
                Return CType(Me.Rows.Find(New Object() {qRollIndex, qFundCode, qStockCode}),LorvoVexRollPendingListViewRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance from CreateInstance. InitVars then
            ''' points the clone's cached fields at the clone's own columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LorvoVexRollPendingListViewDataTable = CType(MyBase.Clone,LorvoVexRollPendingListViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy use this factory, so their results are the typed view table
            ''' rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexRollPendingListViewDataTable()
            End Function
            
            ''' <summary>
            ''' The same lookup by name as in the list table, with RollIndexDesc as the eighth
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRollIndex = MyBase.Columns("qRollIndex")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnRollStartDate = MyBase.Columns("RollStartDate")
                Me.columnLastTriggerFrom = MyBase.Columns("LastTriggerFrom")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnRollIndexDesc = MyBase.Columns("RollIndexDesc")
            End Sub
            
            ''' <summary>
            ''' Builds the eight columns in the order that AddLorvoVexRollPendingListViewRow fills
            ''' them. RollIndexDesc is never set to disallow DBNull, so it is the only column here
            ''' that may be DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRollIndex = New Global.System.Data.DataColumn("qRollIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRollIndex)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnRollStartDate = New Global.System.Data.DataColumn("RollStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollStartDate)
                Me.columnLastTriggerFrom = New Global.System.Data.DataColumn("LastTriggerFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastTriggerFrom)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnRollIndexDesc = New Global.System.Data.DataColumn("RollIndexDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRollIndexDesc)
                ' The same three-column primary key as the list table, which
                ' FindByqRollIndexqFundCodeqStockCode relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRollIndex, Me.columnqFundCode, Me.columnqStockCode}, true))
                Me.columnqRollIndex.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnRollStartDate.AllowDBNull = false
                Me.columnLastTriggerFrom.AllowDBNull = false
                Me.columnLastTriggerFrom.MaxLength = 150
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' RollIndexDesc is limited only in length, to 150 characters, and may be left
                ' empty or DBNull.
                Me.columnRollIndexDesc.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Returns a detached view row with the eight columns and their defaults. It must be
            ''' added with AddLorvoVexRollPendingListViewRow before it is part of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexRollPendingListViewRow() As LorvoVexRollPendingListViewRow
                Return CType(Me.NewRow,LorvoVexRollPendingListViewRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow produce view rows. The CType casts in the Add and New row methods
            ''' depend on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexRollPendingListViewRow(builder)
            End Function
            
        End Class
        
    End Class
    
End Namespace
