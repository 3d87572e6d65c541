' Defines typed DataTable classes nested in the DsProGenBo DataSet, each pinned to one row class
' so callers work with typed rows instead of plain DataRow objects. The DataTable base class calls
' NewRowFromBuilder whenever it needs a row, and GetRowType when it needs the row type; this is
' why the casts elsewhere in the file hold. Each OnRow* override first runs the base handler and
' then relays the change to a typed event, but only when a handler is attached. XML serialization
' reaches GetTypedTableSchema through XmlSchemaProviderAttribute. That method describes a table as
' XML Schema content followed by one diffgram element, and it registers the DataSet's schema in
' the caller's schema set. The constructors bracket column setup with BeginInit/EndInit, and Clone
' and deserialization call InitVars afterwards so that column references belong to the new
' instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class FENNODEX_AIMS_CAVCDataTable
        Inherits TypedTableBase(Of FENNODEX_AIMS_CAVCRow)
        
        ''' <summary>
        ''' The base table calls this factory for NewRow and for rows it creates while loading, so
        ''' every row in this table is a FENNODEX_AIMS_CAVCRow. The CType casts in the event relays
        ''' below depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FENNODEX_AIMS_CAVCRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it builds arrays of rows, so it must match the class
        ''' that NewRowFromBuilder constructs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FENNODEX_AIMS_CAVCRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the plain DataTable.RowChanged subscribers see the
        ''' change before the typed subscribers do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' VB backs each event with an implicit field named after the event plus "Event".
            ' Testing it for Nothing skips building the event argument object when no one listens.
            If (Not (Me.FENNODEX_AIMS_CAVCRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail while NewRowFromBuilder is the only source of rows for this
                ' table.
                RaiseEvent FENNODEX_AIMS_CAVCRowChanged(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the change is applied. An exception thrown by a handler
        ''' propagates out of the edit and the change is not applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FENNODEX_AIMS_CAVCRowChangingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_CAVCRowChanging(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires the row is marked Deleted, so handlers reading its current values
        ''' get DeletedRowInaccessibleException. Only the Original version can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FENNODEX_AIMS_CAVCRowDeletedEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_CAVCRowDeleted(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row is still intact, so handlers can read its current values before the
        ''' deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FENNODEX_AIMS_CAVCRowDeletingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_CAVCRowDeleting(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion at once, so the row is gone rather
        ''' than left as a Deleted row for a later update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFENNODEX_AIMS_CAVCRow(ByVal row As FENNODEX_AIMS_CAVCRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSerializer calls this through XmlSchemaProviderAttribute. It returns a complex type
        ''' with two fixed attributes, and as a side effect it makes sure the DataSet schema is
        ''' present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is built only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more XML Schema elements, which is where an inline
            ' schema can travel. Lax processing validates them only when a matching schema is
            ' known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element must follow the
            ' optional schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' A fixed value means any instance must carry exactly this namespace. A reader can use
            ' it, together with tableTypeName, to tell which DataSet and table the content belongs
            ' to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FENNODEX_AIMS_CAVCDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already holds schemas for the same target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1 and compared against every
                    ' registered schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties the reused buffer, so the bytes of a previous,
                        ' longer schema cannot remain after a shorter one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap prefilter. For example, a 4,000-byte candidate
                        ' and a 3,998-byte registered schema are skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The two streams advance in step until s1 reaches its end or a
                            ' compared pair of bytes differs. The body is empty because ReadByte
                            ' in the condition does the advancing.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has reached its end, the registered schema is treated as the
                            ' same one and is not added again.
                            If (s1.Position = s1.Length) Then
                                ' This early return still runs the Finally block, so both buffers
                                ' are closed.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens on every exit, whether through the early return, the loop
                    ' running out, or an exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no registered schema passed the comparison. xs
            ' can then hold more than one schema for that namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spRollPendingListDataTable
        Inherits TypedTableBase(Of spRollPendingListRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so that column setup counts as one
        ''' initialization. InitClass here adds no columns, so the table starts empty of columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spRollPendingList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the settings of an existing table without its rows or columns. table.DataSet must
        ''' not be Nothing, because each comparison reads from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when the source table overrides its DataSet. Otherwise the
            ' new table keeps inheriting that setting from whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names from ToString rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they do not inherit
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table's state from the stream. InitVars then binds
        ''' column references to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until their changes are accepted.
        ''' Browsable(false) hides the property from the designer's property grid.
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
        ''' The cast holds because every row comes from NewRowFromBuilder. An index outside 0 to
        ''' Count - 1 fails inside Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spRollPendingListRow
            Get
                Return CType(Me.Rows(index),spRollPendingListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only by the OnRow* overrides below, each after the
        ''' matching base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollPendingListRowChanging As spRollPendingListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollPendingListRowChanged As spRollPendingListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollPendingListRowDeleting As spRollPendingListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollPendingListRowDeleted As spRollPendingListRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already belong to a table;
        ''' otherwise Rows.Add rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspRollPendingListRow(ByVal row As spRollPendingListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values array holds one entry per column in column order. With no columns it is
        ''' empty, and assigning it leaves the new row's values unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspRollPendingListRow() As spRollPendingListRow
            Dim rowspRollPendingListRow As spRollPendingListRow = CType(Me.NewRow,spRollPendingListRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspRollPendingListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspRollPendingListRow)
            Return rowspRollPendingListRow
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance. InitVars then points column
        ''' references at the clone's columns instead of the original's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spRollPendingListDataTable = CType(MyBase.Clone,spRollPendingListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning this class is what makes the CType in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spRollPendingListDataTable()
        End Function
        
        ''' <summary>
        ''' Runs after cloning and deserialization to rebind column references. This table keeps
        ''' none, so there is nothing to rebind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' The returned row is detached; it joins the table only after it is passed to
        ''' AddspRollPendingListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspRollPendingListRow() As spRollPendingListRow
            Return CType(Me.NewRow,spRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' This is the only row factory for the table, so all rows are spRollPendingListRow and the
        ''' casts in the event relays hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spRollPendingListRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder builds, because the base class creates
        ''' row arrays of this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged event fires first; the typed event follows only when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spRollPendingListRowChangedEvent) Is Nothing) Then
                RaiseEvent spRollPendingListRowChanged(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception from a handler aborts the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spRollPendingListRowChangingEvent) Is Nothing) Then
                RaiseEvent spRollPendingListRowChanging(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked Deleted, so only its Original values can be read in handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spRollPendingListRowDeletedEvent) Is Nothing) Then
                RaiseEvent spRollPendingListRowDeleted(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row's current values can still be read here, before it is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spRollPendingListRowDeletingEvent) Is Nothing) Then
                RaiseEvent spRollPendingListRowDeleting(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes and accepts in one step, leaving no Deleted row behind for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespRollPendingListRow(ByVal row As spRollPendingListRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the schema provider above; only the fixed tableTypeName value
        ''' differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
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
            ' The fixed tableTypeName identifies this table class within the shared DataSet
            ' schema.
            attribute2.FixedValue = "spRollPendingListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison runs only when the set already holds schemas for this target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The buffer is emptied before each write, so leftover bytes cannot affect
                        ' the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths are skipped without any byte reads.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until s1 ends or a compared pair of
                            ' bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has reached its end, the existing schema is reused and
                            ' nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit path, including the early return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached only when no registered schema matched, so the DataSet schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexMasterExtDataTable
        Inherits TypedTableBase(Of LorvoVexMasterExtRow)
        
        ''' <summary>
        ''' Sets the table name before InitClass runs, so the columns are created inside a single
        ''' BeginInit/EndInit span.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexMasterExt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the settings that differ from the source table's DataSet, plus Prefix and
        ''' MinimumCapacity. The source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        ''' <summary>
        ''' The base class restores the table state; InitVars then binds the column references to
        ''' the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object, so callers can read row values or compare columns
        ''' without repeating the column name as a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
