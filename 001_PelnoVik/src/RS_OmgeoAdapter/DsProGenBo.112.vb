' Defines two row-typed DataTable classes nested in the DsProGenBo DataSet. Each class creates
' rows of its own row class, offers add, new and remove helpers, and rebuilds a typed copy on
' Clone. The base DataTable row notifications are passed on as typed Changing, Changed, Deleting
' and Deleted events. The first class also supplies an XML schema provider that adds the DataSet
' schema to a schema set unless a byte-identical copy is already there. The second class adds its
' constructors, Count and an indexer, and repeats the same row plumbing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UpdateRatingStageFrmBPAMStaticDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UpdateRatingStageFrmBPAMStaticRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base notification, with the row already cast to
            ''' the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleting As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has finished its own Deleted
            ''' handling.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowDeleted As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built with Newsp_UpdateRatingStageFrmBPAMStaticRow. The row
            ''' must come from this table and must not already belong to a table, or Rows.Add
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, and returns that row so the caller
            ''' can set values on it afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
                Dim rowsp_UpdateRatingStageFrmBPAMStaticRow As sp_UpdateRatingStageFrmBPAMStaticRow = CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
                ' New Object(-1) {} is an array of length zero, so no column value is supplied
                ' here.
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' An empty value array assigns no column, so each column keeps its default value.
                rowsp_UpdateRatingStageFrmBPAMStaticRow.ItemArray = columnValuesArray
                ' The row is attached before it is returned, so it is already in the table's Added
                ' state.
                Me.Rows.Add(rowsp_UpdateRatingStageFrmBPAMStaticRow)
                Return rowsp_UpdateRatingStageFrmBPAMStaticRow
            End Function
            
            ''' <summary>
            ''' Clone copies the schema without the rows, and returns the typed table so that
            ''' callers can cast to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance below, which is why this
                ' cast to the typed class succeeds.
                Dim cln As sp_UpdateRatingStageFrmBPAMStaticDataTable = CType(MyBase.Clone,sp_UpdateRatingStageFrmBPAMStaticDataTable)
                ' Called on the copy so it runs the same per-instance setup as a table built by
                ' the serialization constructor.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a blank instance, for example in Clone.
            ''' Returning the typed class keeps copies typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_UpdateRatingStageFrmBPAMStaticDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and after deserialization. It is the place for per-instance setup
            ''' that must run again on every copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Called once at construction, between BeginInit and EndInit, to set up the table's
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that carries this table's schema. It is not in Rows until it
            ''' is passed to Addsp_UpdateRatingStageFrmBPAMStaticRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateRatingStageFrmBPAMStaticRow() As sp_UpdateRatingStageFrmBPAMStaticRow
                Return CType(Me.NewRow,sp_UpdateRatingStageFrmBPAMStaticRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow routes through this method, so every row this table creates is a
            ''' sp_UpdateRatingStageFrmBPAMStaticRow. The casts in the event methods rely on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_UpdateRatingStageFrmBPAMStaticRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_UpdateRatingStageFrmBPAMStaticRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so ordinary RowChanged subscribers see the change
            ''' before the typed event fires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The check on the event's backing field means the typed argument object is only
                ' built when at least one handler is attached.
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanged(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. An exception from a typed handler propagates out
            ''' and stops the change, just as with the base RowChanging event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowChanging(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after deletion. Only the typed wrapper and the action are passed on to the
            ''' typed handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleted(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted. The base handler runs first, then the typed Deleting
            ''' event if anyone is subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UpdateRatingStageFrmBPAMStaticRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateRatingStageFrmBPAMStaticRowDeleting(Me, New sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent(CType(e.Row,sp_UpdateRatingStageFrmBPAMStaticRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove deletes the row and accepts the change at once. The row
            ''' therefore leaves the table without staying behind as a pending Deleted row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UpdateRatingStageFrmBPAMStaticRow(ByVal row As sp_UpdateRatingStageFrmBPAMStaticRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through the XmlSchemaProvider attribute when the table is serialized as XML.
            ''' It returns the complex type that describes the table, and registers the DataSet
            ''' schema in xs at most once per identical copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of XML Schema elements, zero or more, and
                ' validates them laxly, so an inline schema may appear or be absent.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In the XmlSchema object model, a MaxOccurs of Decimal.MaxValue is written out as
                ' unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard needs exactly one element from the diffgram namespace, which
                ' carries the table's row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes pin the DataSet namespace and the table type name, so a reader
                ' can match the element to this exact table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_UpdateRatingStageFrmBPAMStaticDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full DataSet schema is built from a new DsProGenBo instance, so it reflects
                ' the DataSet's definition and not any live data.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already holds a schema for the same
                ' target namespace. Otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once to s1. Each schema already in the
                        ' set is then written to s2 in turn and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each write, so one stream can be reused for
                            ' every schema in the loop.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be equal, so the byte loop runs
                            ' only on equal lengths. For example, with two 500-byte writes, both
                            ' streams are rewound to 0 and then read in step.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams one byte at a time while the
                                ' bytes agree. When all 500 pairs match, it stops with s1.Position
                                ' equal to s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full-length match means an identical schema is already
                                ' registered. The type is returned without adding a duplicate to
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no identical schema was found. xs then receives the DataSet
                ' schema, and the caller gets the type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UpdateBNDStagePdfHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UpdateBNDStagePdfHstRow)
            
            ''' <summary>
            ''' Sets the table name first, then brackets InitClass with BeginInit and EndInit, so
            ''' the table's initialization is completed in one step at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UpdateBNDStagePdfHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies identity and capacity settings from an existing table. The source table must
            ''' belong to a DataSet, because its DataSet's settings are read for each comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps inheriting them from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared through their string form. For example, if table and
                ' DataSet both report the same culture name, nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from serialized data. The base restores the schema
            ''' and rows, then InitVars runs the per-instance setup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the live Rows.Count, including rows in the Deleted state that are still in
            ''' the collection. It is hidden from designer property browsing.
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
            ''' The indexer is positional over Rows. An index outside 0 to Count - 1 makes
            ''' Rows(index) throw instead of returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateBNDStagePdfHstRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table a
                    ' sp_UpdateBNDStagePdfHstRow.
                    Return CType(Me.Rows(index),sp_UpdateBNDStagePdfHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the RowChanging override with the typed row and the change action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowChanging As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change is committed, once the base RowChanged handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowChanged As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, giving typed handlers the row before its values
            ''' become unreadable.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowDeleting As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after deletion. Reading the row's current values at that point fails, so
            ''' handlers should use the action, not the row's contents.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateBNDStagePdfHstRowDeleted As sp_UpdateBNDStagePdfHstRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a detached row made by Newsp_UpdateBNDStagePdfHstRow. A row owned by
            ''' another table, or already added, makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UpdateBNDStagePdfHstRow(ByVal row As sp_UpdateBNDStagePdfHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, sets no column values, and adds it, so the returned row starts in the
            ''' Added state with every column at its default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
                Dim rowsp_UpdateBNDStagePdfHstRow As sp_UpdateBNDStagePdfHstRow = CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
                ' A zero-length array, so the ItemArray assignment below leaves every column
                ' untouched.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_UpdateBNDStagePdfHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UpdateBNDStagePdfHstRow)
                Return rowsp_UpdateBNDStagePdfHstRow
            End Function
            
            ''' <summary>
            ''' Produces a typed, schema-only copy. The base Clone obtains the new instance from
            ''' CreateInstance, and InitVars then prepares that copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_UpdateBNDStagePdfHstDataTable = CType(MyBase.Clone,sp_UpdateBNDStagePdfHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies the typed instance that the base Clone fills, which keeps the cast in Clone
            ''' valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_UpdateBNDStagePdfHstDataTable()
            End Function
            
            ''' <summary>
            ''' Per-instance setup shared by Clone and the serialization constructor. Anything
            ''' cached here must be valid again on every copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Schema setup that runs once from the public constructor, inside the BeginInit and
            ''' EndInit pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row for the caller to fill. It joins the table only through
            ''' Addsp_UpdateBNDStagePdfHstRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateBNDStagePdfHstRow() As sp_UpdateBNDStagePdfHstRow
                Return CType(Me.NewRow,sp_UpdateBNDStagePdfHstRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow creates rows through this override, which is how every row of this
            ''' table gets the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_UpdateBNDStagePdfHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, which uses it when it builds
            ''' typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_UpdateBNDStagePdfHstRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
