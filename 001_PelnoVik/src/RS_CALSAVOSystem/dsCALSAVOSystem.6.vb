' Strongly typed DataSet members that give callers typed access to a few result tables and let XML
' serialization describe those tables by schema. sp_LorvoVexRollPendingListDataTable produces its
' own row type through NewRowFromBuilder, so every row it holds can be cast back to
' sp_LorvoVexRollPendingListRow. It rewraps the base table's row notifications as typed events.
' Each row class caches its owning table once in its constructor and reads and writes cells
' through that table's column objects. The GetTypedTableSchema functions build a schema type for
' one table and add the dataset schema to the caller's schema set unless a matching copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOSystem
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spSelectRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of spSelectRollPendingListRow)
            
            ''' <summary>
            ''' Builds the schema type the serializer uses for spSelectRollPendingListDataTable: a
            ''' sequence of any-elements plus two fixed attributes. As a side effect it adds the
            ''' whole dataset schema to xs, but first compares byte for byte with any schema already
            ''' registered under the same target namespace, so a matching copy is not added again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance serves only as the source of the namespace and the
                ' serializable schema; nothing is read from or written to its tables.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                ' The first wildcard admits zero or any number of elements from the XML Schema
                ' namespace, processed laxly, which leaves room for an inline schema ahead of the
                ' data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes elements from the diffgram namespace. MinOccurs is 1
                ' and MaxOccurs keeps its default of 1, so exactly one such element is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the type to the namespace of the dataset instance created
                ' above.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed table type name lets the type identify which typed table it describes.
                ' This is the only value that differs from the copy of this function in the class
                ' below.
                attribute2.FixedValue = "spSelectRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds a schema for this target
                ' namespace. Otherwise execution falls straight through to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, which then serves as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written. Without this, a
                            ' shorter candidate would leave the tail of the previous one in the
                            ' buffer and the length test would compare stale bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap filter. Candidates of a different size are
                            ' skipped without reading a byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream at a time and stops at
                                ' the end of s1 or at the first read where the two bytes differ.
                                ' For example, with s1 = ABC and s2 = AXC, the first read matches
                                ' and the second stops the loop with Position at 2.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its length, the candidate is
                                ' taken as the same schema. The type is returned without
                                ' registering a second copy, and Finally still closes both
                                ' buffers.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both memory streams on every exit path: an early return
                        ' on a match, finishing the loop without one, or an exception thrown by a
                        ' schema Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Execution reaches this line when xs had no schema for the namespace or when no
                ' candidate passed the comparison. The dataset schema is then added before the
                ' type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_LorvoVexRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_LorvoVexRollPendingListRow)
            
            ''' <summary>
            ''' Sets the table name before InitClass runs, and brackets InitClass with BeginInit and
            ''' EndInit so the setup is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_LorvoVexRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table from an existing untyped one and copies its settings, but not
            ''' its rows or columns. The table must belong to a DataSet: each comparison below reads
            ''' table.DataSet, which throws NullReferenceException when it is Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values. Values that match keep following the dataset instead of
                ' being fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by object identity, so
                ' two equal culture objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data. InitVars then
                ' runs, the same hook Clone calls after copying the structure.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted that have not yet been accepted,
                    ' so this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_LorvoVexRollPendingListRow
                Get
                    ' The cast cannot fail for rows the table created itself, because
                    ' NewRowFromBuilder makes every one of them typed. An index outside 0 to Count
                    ' - 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),sp_LorvoVexRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the On-overrides below, after the base class has
            ''' raised its own untyped event for the same change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowChanging As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowChanged As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowDeleting As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowDeleted As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or Newsp_LorvoVexRollPendingListRow.
            ''' Rows.Add rejects a row that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
                ' Rows.Add raises the Changing and Changed notifications with an Add action, so
                ' the typed events below fire for this row as well.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_LorvoVexRollPendingListRow() As sp_LorvoVexRollPendingListRow
                ' NewRow goes through NewRowFromBuilder, which is why the result can be cast to
                ' the typed row.
                Dim rowsp_LorvoVexRollPendingListRow As sp_LorvoVexRollPendingListRow = CType(Me.NewRow,sp_LorvoVexRollPendingListRow)
                ' New Object(-1) {} is a zero-length array. Assigning it as ItemArray sets no
                ' cells, so every column keeps its default value before the row is added.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_LorvoVexRollPendingListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_LorvoVexRollPendingListRow)
                Return rowsp_LorvoVexRollPendingListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone obtains its new table from CreateInstance, so the cast holds.
                ' Only the structure is copied, with no rows, and InitVars then rebinds the copy.
                Dim cln As sp_LorvoVexRollPendingListDataTable = CType(MyBase.Clone,sp_LorvoVexRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a new empty table of the same kind,
                ' for example in Clone and Copy, so the copies stay typed.
                Return New sp_LorvoVexRollPendingListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_LorvoVexRollPendingListRow() As sp_LorvoVexRollPendingListRow
                ' The row carries this table's schema but stays Detached. It is not counted by
                ' Count until it is passed to Addsp_LorvoVexRollPendingListRow.
                Return CType(Me.NewRow,sp_LorvoVexRollPendingListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This is the single factory the base table uses for every row it creates, which
                ' is what makes the casts in Item and in the event overrides valid.
                Return New sp_LorvoVexRollPendingListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it allocates typed row arrays.
                Return GetType(sp_LorvoVexRollPendingListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before the typed one.
                MyBase.OnRowChanged(e)
                ' The subscriber check skips building event arguments when nobody listens. The
                ' typed arguments carry the same row, cast, and the same DataRowAction.
                If (Not (Me.sp_LorvoVexRollPendingListRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowChanged(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern for the notification raised before a change is committed: the base
                ' event first, then the typed event with the unchanged action.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_LorvoVexRollPendingListRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowChanging(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' In the Deleted notification the row is already marked deleted, so a handler that
                ' reads its current values gets DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_LorvoVexRollPendingListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowDeleted(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The Deleting notification fires before the row's state changes, so handlers can
                ' still read its current values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_LorvoVexRollPendingListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowDeleting(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
                ' Rows.Remove takes the row out of the collection completely instead of only
                ' marking it Deleted, so no deleted row remains for a later update to see.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The XmlSchemaProvider attribute on this class names this function. It follows the
            ''' same steps as the function above, differing only in the fixed tableTypeName value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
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
                attribute2.FixedValue = "sp_LorvoVexRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Typed row for LorvoVexChargesChartDataTable. Each property reads or writes one cell
        ''' through a column object of the cached table.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1012:AbstractTypesShouldNotHaveConstructors")>  _
        Public Class LorvoVexChargesChartRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Set once in the constructor and used by every property to look up its column. It is
            ''' never reassigned.
            ''' </summary>
            Private tableLorvoVexChargesChart As LorvoVexChargesChartDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The cached cast fails unless the builder belongs to a
                ' LorvoVexChargesChartDataTable, so rows of this class come only from that table.
                MyBase.New(rb)
                Me.tableLorvoVexChargesChart = CType(Me.Table,LorvoVexChargesChartDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' A DBNull cell makes this CType throw InvalidCastException, and the getter
                    ' does not wrap it, unlike FixAmount and Rate further on.
                    Return CType(Me(Me.tableLorvoVexChargesChart.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesChart.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qChargesType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexChargesChart.qChargesTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesChart.qChargesTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The cell is converted to Date. A DBNull cell fails the same way as the
                    ' string getters above.
                    Return CType(Me(Me.tableLorvoVexChargesChart.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesChart.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Reads the KeyInBy cell through the cached table's column object. A DBNull
                    ' cell fails the conversion exactly as in qFundCode.
                    Return CType(Me(Me.tableLorvoVexChargesChart.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesChart.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1012:AbstractTypesShouldNotHaveConstructors")>  _
        Partial Public Class LorvoVexChargesCodeRow
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Same caching as the chart row: the cast ties this row to a
                ' LorvoVexChargesCodeDataTable.
                Me.tableLorvoVexChargesCode = CType(Me.Table,LorvoVexChargesCodeDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qChargesType() As String
                Get
                    ' Same access pattern as the chart row, but through the charges-code table's
                    ' own column object.
                    Return CType(Me(Me.tableLorvoVexChargesCode.qChargesTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.qChargesTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableLorvoVexChargesCode.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Method() As Integer
                Get
                    ' Option Strict Off permits this conversion at run time. A DBNull cell still
                    ' throws InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexChargesCode.MethodColumn),Integer)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.MethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property minValue() As Decimal
                Get
                    ' A DBNull cell surfaces here as a plain InvalidCastException, because this
                    ' getter does not wrap the error.
                    Return CType(Me(Me.tableLorvoVexChargesCode.minValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.minValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixAmount() As Decimal
                Get
                    ' An InvalidCastException from the conversion is rethrown as
                    ' StrongTypingException. The message names the column and table, and the
                    ' original exception is kept as the inner exception.
                    Try 
                        Return CType(Me(Me.tableLorvoVexChargesCode.FixAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FixAmount' in table 'LorvoVexChargesCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Decimal, so this property can only store a number. It
                    ' cannot put DBNull into the cell.
                    Me(Me.tableLorvoVexChargesCode.FixAmountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate() As Double
                Get
                    ' Same wrapping as FixAmount, applied to the Rate column converted to Double.
                    Try 
                        Return CType(Me(Me.tableLorvoVexChargesCode.RateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'LorvoVexChargesCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like FixAmount's setter, this accepts only a Double, so the cell can receive
                    ' a number but never DBNull through this property.
                    Me(Me.tableLorvoVexChargesCode.RateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
