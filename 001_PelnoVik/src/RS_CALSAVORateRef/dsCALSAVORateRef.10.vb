' Typed DataTable classes nested in the dsCALSAVORateRef DataSet give callers strongly typed rows,
' column handles and row-change events on top of the base DataTable. A table built from scratch
' creates its columns in InitClass. When the base class has already supplied the columns, as after
' Clone or deserialization, InitVars finds them by name instead, and the column fields stay empty
' until one of these two paths has run. Row events go through the OnRow overrides, which let the
' base class act first and then raise a typed event for subscribers. GetTypedTableSchema serves
' XML serialization: it describes a table as a DataSet fragment and adds the DataSet's schema to
' the caller's schema set when an equal one is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaBNDInflationIndexDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaBNDInflationIndexRow)
            
            ''' <summary>
            ''' Runs as a row is about to be deleted, before the deletion completes, so handlers
            ''' still see the row with its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowDeleting event and any base
                ' bookkeeping happen before the typed event.
                MyBase.OnRowDeleting(e)
                ' The hidden backing delegate that Visual Basic creates for the event is Nothing
                ' while no handler is attached, so no event arguments are built when nobody
                ' listens.
                If (Not (Me.aaBNDInflationIndexRowDeletingEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row class; this works because the table creates
                    ' all its rows through its own row type.
                    RaiseEvent aaBNDInflationIndexRowDeleting(Me, New aaBNDInflationIndexRowChangeEvent(CType(e.Row,aaBNDInflationIndexRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no deletion is left for a later AcceptChanges or data adapter update to
            ''' pick up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaBNDInflationIndexRow(ByVal row As aaBNDInflationIndexRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML schema type for this table and, as a side effect, makes sure the
            ''' whole DataSet schema is present in xs. Callers must pass a live XmlSchemaSet,
            ''' because it is read and may be added to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is made only to read its Namespace and serializable
                ' schema; none of its data is used.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows any number of elements from the W3C XML Schema
                ' namespace, from zero up to Decimal.MaxValue, which standard schema tools read as
                ' unbounded. This leaves room for an inline schema ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the DiffGram namespace,
                ' because MinOccurs is 1 and MaxOccurs keeps its default of 1. The table's rows
                ' travel in DiffGram form.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A MinOccurs of 1 means a serialized table missing its DiffGram part does not
                ' match this type.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes use FixedValue, so a reader can tell which DataSet namespace and
                ' which table class the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Reports the table class name as a literal string; it has to be updated by hand
                ' if the class is renamed.
                attribute2.FixedValue = "aaBNDInflationIndexDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is compared with any schemas that xs already holds for the
                ' same target namespace, so an equal schema is not added a second time.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two in-memory buffers hold the serialized text: s1 holds the DataSet schema
                    ' and s2 holds, in turn, each existing candidate.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once, outside the loop; only s2 is
                        ' rewritten for each candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so bytes from the previous candidate cannot
                            ' remain behind a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different byte length are skipped without reading
                            ' them. For example, lengths of 812 and 815 bytes fail here straight
                            ' away.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte each time round. The
                                ' loop stops when s1 is used up or when a read pair differs, and
                                ' because the lengths are equal, s2 never runs short first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. Returning here leaves
                                ' xs unchanged, and the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early Return
                        ' inside the loop and any exception raised by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or no candidate matched, so the
                ' DataSet schema is added at this point.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spGenIndexByIndexBasketDefDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenIndexByIndexBasketDefRow)
            
            ''' <summary>
            ''' Holds the table's only column. It is set by InitClass or InitVars, and ErrFlagColumn
            ''' returns it.
            ''' </summary>
            Private columnErrFlag As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless constructor builds the table from scratch with a fixed
                ' TableName. CreateInstance also uses it.
                MyBase.New
                Me.TableName = "spGenIndexByIndexBasketDef"
                ' InitClass runs between BeginInit and EndInit, so the table treats the column
                ' setup as one initialization step instead of separate changes.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable without creating any columns,
            ''' because neither InitClass nor InitVars is called. The source table must belong to a
            ''' DataSet, since table.DataSet is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its DataSet, so settings that match keep following whichever DataSet this table
                ' joins. Locale is compared by its string form.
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
            ''' The serialization constructor lets the base class rebuild the columns from the
            ''' stream. InitVars then points the field at the rebuilt ErrFlag column instead of
            ''' creating a new one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing if neither InitClass nor InitVars has run, as with a table
                    ' made by the Friend constructor.
                    Return Me.columnErrFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted. Browsable(false) hides the property from property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenIndexByIndexBasketDefRow
                Get
                    ' Rows(index) throws for an index outside 0 to Count minus 1; otherwise the
                    ' cast succeeds because NewRowFromBuilder creates all rows as the typed class.
                    Return CType(Me.Rows(index),spGenIndexByIndexBasketDefRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events. Each is raised only by its
            ''' matching OnRow override and only while it has a handler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIndexByIndexBasketDefRowChanging As spGenIndexByIndexBasketDefRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIndexByIndexBasketDefRowChanged As spGenIndexByIndexBasketDefRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIndexByIndexBasketDefRowDeleting As spGenIndexByIndexBasketDefRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIndexByIndexBasketDefRowDeleted As spGenIndexByIndexBasketDefRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenIndexByIndexBasketDefRow(ByVal row As spGenIndexByIndexBasketDefRow)
                ' Adds a row that was built with NewspGenIndexByIndexBasketDefRow; a row that
                ' already belongs to a table cannot be added again.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenIndexByIndexBasketDefRow(ByVal ErrFlag As Integer) As spGenIndexByIndexBasketDefRow
                ' Builds a detached row of the table's own typed class, fills it, and only then
                ' adds it to the table.
                Dim rowspGenIndexByIndexBasketDefRow As spGenIndexByIndexBasketDefRow = CType(Me.NewRow,spGenIndexByIndexBasketDefRow)
                ' The array's order must match column order, and ErrFlag is the only column. For
                ' example, passing 3 gives a row whose ErrFlag column holds 3.
                Dim columnValuesArray() As Object = New Object() {ErrFlag}
                ' The value goes on the row before Rows.Add, so the read-only ErrFlag column gets
                ' its value while the row is new.
                rowspGenIndexByIndexBasketDefRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenIndexByIndexBasketDefRow)
                Return rowspGenIndexByIndexBasketDefRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance from CreateInstance. InitVars
                ' then rebinds the field to the clone's own ErrFlag column so ErrFlagColumn refers
                ' to a column in the clone.
                Dim cln As spGenIndexByIndexBasketDefDataTable = CType(MyBase.Clone,spGenIndexByIndexBasketDefDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Gives the base class the typed table class whenever it needs a new instance, as
                ' in Clone; a plain DataTable would break the casts in this class.
                Return New spGenIndexByIndexBasketDefDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by the name "ErrFlag", so that name must match the one used
                ' in InitClass; a missing column leaves the field as Nothing.
                Me.columnErrFlag = MyBase.Columns("ErrFlag")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' An Integer element column with no expression, so it maps to a child element in
                ' XML.
                Me.columnErrFlag = New Global.System.Data.DataColumn("ErrFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrFlag)
                ' Marks the column read-only right after it is added, so its value is meant to be
                ' supplied when a row is built, not edited later.
                Me.columnErrFlag.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenIndexByIndexBasketDefRow() As spGenIndexByIndexBasketDefRow
                ' NewRow calls NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds. The returned row is detached until it is added.
                Return CType(Me.NewRow,spGenIndexByIndexBasketDefRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this hook from NewRow and when loading rows, so every row
                ' in the table is the typed class.
                Return New spGenIndexByIndexBasketDefRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it builds typed row arrays.
                Return GetType(spGenIndexByIndexBasketDefRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs after a row change is committed. The base handler goes first, then the
                ' typed event is raised only if a handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenIndexByIndexBasketDefRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenIndexByIndexBasketDefRowChanged(Me, New spGenIndexByIndexBasketDefRowChangeEvent(CType(e.Row,spGenIndexByIndexBasketDefRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before a change is applied, so an exception thrown by a handler of either
                ' the base or the typed event cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenIndexByIndexBasketDefRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenIndexByIndexBasketDefRowChanging(Me, New spGenIndexByIndexBasketDefRowChangeEvent(CType(e.Row,spGenIndexByIndexBasketDefRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs after deletion, when the row is in the Deleted state, so handlers should
                ' read its Original values instead of the current ones.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenIndexByIndexBasketDefRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenIndexByIndexBasketDefRowDeleted(Me, New spGenIndexByIndexBasketDefRowChangeEvent(CType(e.Row,spGenIndexByIndexBasketDefRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as the other overrides: the base runs first, then the typed Deleting
                ' event is raised with the row cast and the original action.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenIndexByIndexBasketDefRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenIndexByIndexBasketDefRowDeleting(Me, New spGenIndexByIndexBasketDefRowChangeEvent(CType(e.Row,spGenIndexByIndexBasketDefRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenIndexByIndexBasketDefRow(ByVal row As spGenIndexByIndexBasketDefRow)
                ' Removes the row outright instead of marking it Deleted, so the removal cannot be
                ' rolled back with RejectChanges.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' The class's XmlSchemaProvider attribute names this method, so XML serialization
            ''' calls it to get the type for spGenIndexByIndexBasketDefDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the same type shape as the aaBNDInflationIndexDataTable method: an
                ' optional inline schema, then a required DiffGram element.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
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
                ' Only tableTypeName differs from the other table's method, and it must equal this
                ' class's name.
                attribute2.FixedValue = "spGenIndexByIndexBasketDefDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' As in the other table's method, the DataSet schema is added to xs only when no
                ' schema already there for its namespace compares equal byte for byte.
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
                            ' Equal lengths are required before the byte scan starts, which skips
                            ' most mismatches cheaply.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The scan runs until s1 is used up or the two read bytes differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A finished scan returns the type and leaves xs untouched.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both buffers are released here whether the method returns early, falls
                        ' through or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No equal schema was found, so the DataSet schema is registered for later
                ' lookups.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexIndexTrnGetLastUploadDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexIndexTrnGetLastUploadDateRow)
            
            ''' <summary>
            ''' Backs ValueDateColumn and holds the table's ValueDate column.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Backs qIndexBenchmarkColumn and holds the column of that name.
            ''' </summary>
            Private columnqIndexBenchmark As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The TableName is fixed here, and code that looks the table up by name has to use
                ' this exact string.
                Me.TableName = "pLorvoVexIndexTrnGetLastUploadDate"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' As in the other table's copy constructor, only settings that differ from the
                ' source's DataSet are copied, and table.DataSet must not be Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base class rebuilds the columns from the stream, and InitVars then looks
                ' them up so the column fields point at them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing until the column field has been set.
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexBenchmarkColumn() As Global.System.Data.DataColumn
                Get
                    ' Gives callers the column handle for typed access and for building
                    ' expressions or sorts.
                    Return Me.columnqIndexBenchmark
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Returns the raw Rows count, rows marked Deleted included.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is applied. A handler that throws stops the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnGetLastUploadDateRowChanging As pLorvoVexIndexTrnGetLastUploadDateRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnGetLastUploadDateRowChanged As pLorvoVexIndexTrnGetLastUploadDateRowChangeEventHandler
            
            ''' <summary>
            ''' Raised while a row is being deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnGetLastUploadDateRowDeleting As pLorvoVexIndexTrnGetLastUploadDateRowChangeEventHandler
            
            ''' <summary>
            ''' Raised once the row is in the Deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexIndexTrnGetLastUploadDateRowDeleted As pLorvoVexIndexTrnGetLastUploadDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
