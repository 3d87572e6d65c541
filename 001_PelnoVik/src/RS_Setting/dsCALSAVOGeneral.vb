' Defines two typed tables nested in the dsCALSAVOGeneral DataSet, each wrapping the untyped
' DataTable API with row-typed add, remove, lookup and change events. A row is created through
' NewRow, which calls NewRowFromBuilder to build the typed row class, so every CType to the row
' type relies on that override. Column objects are cached in private fields: InitClass fills them
' when a table is built from scratch, and InitVars fills them again by column name after Clone or
' deserialization, so those fields always follow the Columns collection. GetTypedTableSchema
' produces the XML schema type for the lookup table and registers the DataSet schema in the
' caller's schema set unless one with the same serialized form is already there. The second table
' holds two required string columns, each limited to 50 characters.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_Setting
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIORepWizLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORepWizLookUpRow)
            
            ''' <summary>
            ''' Typed version of RowDeleting. OnRowDeleting raises it only after the base call has
            ''' raised the untyped event, so untyped handlers always run first.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizLookUpRowDeleting As paaDORDAVIORepWizLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Typed version of RowDeleted, raised by OnRowDeleted in the same order as the
            ''' deleting event: untyped handlers first, then typed ones.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizLookUpRowDeleted As paaDORDAVIORepWizLookUpRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIORepWizLookUpRow(ByVal row As paaDORDAVIORepWizLookUpRow)
                ' The row must come from this table's NewRow or NewpaaDORDAVIORepWizLookUpRow.
                ' DataRowCollection.Add throws if the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORepWizLookUpRow() As paaDORDAVIORepWizLookUpRow
                Dim rowpaaDORDAVIORepWizLookUpRow As paaDORDAVIORepWizLookUpRow = CType(Me.NewRow,paaDORDAVIORepWizLookUpRow)
                ' A zero-length ItemArray assigns no column, so every column of the new row keeps
                ' its default value before the row is added.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpaaDORDAVIORepWizLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIORepWizLookUpRow)
                Return rowpaaDORDAVIORepWizLookUpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance, which
                ' is why this cast to the typed class succeeds. InitVars then runs on the copy,
                ' though it binds no fields in this class.
                Dim cln As paaDORDAVIORepWizLookUpDataTable = CType(MyBase.Clone,paaDORDAVIORepWizLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base Clone and Copy to get an instance of the same typed class
                ' rather than a plain DataTable.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORepWizLookUpRow() As paaDORDAVIORepWizLookUpRow
                ' The returned row is detached. It joins the table only when passed to
                ' AddpaaDORDAVIORepWizLookUpRow.
                Return CType(Me.NewRow,paaDORDAVIORepWizLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This makes NewRow return paaDORDAVIORepWizLookUpRow, and the CType calls in this
                ' class depend on that.
                Return New paaDORDAVIORepWizLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIORepWizLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged first. The typed event is raised
                ' afterwards, and only when it has subscribers, so no event-args object is
                ' allocated when nobody listens. e.Action carries the kind of change, such as Add,
                ' Change or Commit.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowChanged(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: the untyped RowChanging runs first, then the typed
                ' event with the same row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowChanging(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed to typed handlers is already in the Deleted state, so reading its
                ' current values throws; handlers must read it with DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowDeleted(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, so handlers here can still read the
                ' row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowDeleting(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORepWizLookUpRow(ByVal row As paaDORDAVIORepWizLookUpRow)
                ' Rows.Remove deletes the row and accepts that change at once, so no Deleted-state
                ' row is left behind for a later update to send to a database.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table. It also
                ' makes sure the DataSet's schema is present in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' Allows any number of elements in the XML Schema namespace, which carries the
                ' inline schema, and validates them laxly.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' At least one element in the diffgram namespace must follow. That element carries
                ' the row data in DataSet diffgram form.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the typed table name,
                ' so the type can be matched to this table when read back.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORepWizLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' xs may already hold one or more schemas for this target namespace. The block
                ' below tries to reuse an existing one instead of adding a second copy.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is rewritten
                        ' into s2, and s2 is cleared with SetLength(0) before each write so bytes
                        ' from an earlier candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ are skipped without a byte
                            ' comparison. For example, an 800-byte s1 is never compared with a
                            ' 790-byte s2.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte at a time together. The loop stops
                                ' when s1 reaches its end or a pair of bytes read differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate counts as a
                                ' match. The type is returned at once and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or no candidate matched, so the
                ' DataSet schema is added exactly once on this path.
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
            ''' Cached column objects. InitClass creates them and InitVars rebinds them by name; the
            ''' typed accessors read these fields rather than looking columns up by name.
            ''' </summary>
            Private columnqRepID As Global.System.Data.DataColumn
            
            Private columnRepDesc As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Column creation runs between BeginInit and EndInit, so the table applies the new
                ' columns' settings as one step when EndInit is called.
                Me.TableName = "paaDORDAVIORepWizCALSAVOSelectUngroupReportID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' The table's DataSet must not be Nothing, because it is read below.
                ' CaseSensitive, Locale and Namespace are copied only when the table overrides the
                ' DataSet value, so settings inherited from the DataSet stay inherited. No columns
                ' or rows are copied here.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars then points the cached fields at the restored columns.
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
                    ' Rows.Count includes rows marked Deleted until their changes are accepted, so
                    ' this can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Get
                    ' The index is zero-based, and an index outside 0 to Count-1 throws. A Deleted
                    ' row can still be returned here.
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
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal qRepID As String, ByVal RepDesc As String) As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Dim rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow = CType(Me.NewRow,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                ' The values must follow the column order that InitClass set up: qRepID first,
                ' then RepDesc. A Nothing value leaves the column null, and AllowDBNull=False then
                ' rejects the row when it is added. A string over 50 characters throws once it is
                ' assigned to the row.
                Dim columnValuesArray() As Object = New Object() {qRepID, RepDesc}
                rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                Return rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so its columns come from
                ' InitClass. InitVars then rebinds the copy's fields to its own columns instead of
                ' this table's.
                Dim cln As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable = CType(MyBase.Clone,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The column lookup is by name, and the name indexer returns Nothing for an
                ' unknown name, so a renamed column would leave its field Nothing instead of
                ' failing here.
                Me.columnqRepID = MyBase.Columns("qRepID")
                Me.columnRepDesc = MyBase.Columns("RepDesc")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRepID = New Global.System.Data.DataColumn("qRepID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepID)
                Me.columnRepDesc = New Global.System.Data.DataColumn("RepDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRepDesc)
                ' Both columns are required and capped at 50 characters. A 51-character qRepID is
                ' rejected when it is set, and a row missing RepDesc cannot be added.
                Me.columnqRepID.AllowDBNull = false
                Me.columnqRepID.MaxLength = 50
                Me.columnRepDesc.AllowDBNull = false
                Me.columnRepDesc.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow() As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                ' The row is detached and has both columns empty. Both must be set before
                ' AddpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow, or AllowDBNull rejects the
                ' row.
                Return CType(Me.NewRow,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
