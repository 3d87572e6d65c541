' Typed ADO.NET table classes nested in the DsProGenBo DataSet, each wrapping a DataTable so that
' rows come back as their own row type. A row is made through NewRow, which calls
' NewRowFromBuilder to build the typed row, and it joins the table once it is added to Rows. The
' base DataTable then raises its row events, and the overrides here raise them again as typed
' events carrying the cast row. GetTypedTableSchema is named by the XmlSchemaProvider attribute
' and describes a table for XML serialization, adding the whole DsProGenBo schema to the caller's
' schema set at most once per matching copy. Constructors set the table name and run InitClass
' between BeginInit and EndInit.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class FENNODEX_AIMS_CAVCDataTable
            Inherits System.Data.TypedTableBase(Of FENNODEX_AIMS_CAVCRow)
            
            ''' <summary>
            ''' The DataTable calls this whenever NewRow or a load creates a row, so returning a
            ''' FENNODEX_AIMS_CAVCRow here is what lets the typed casts elsewhere in this class
            ''' succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New FENNODEX_AIMS_CAVCRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it builds row arrays, so it must name the
            ''' same type that NewRowFromBuilder returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FENNODEX_AIMS_CAVCRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so subscribers to the plain RowChanged event see the
                ' change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The null test skips building the typed event arguments when no handler is
                ' attached.
                If (Not (Me.FENNODEX_AIMS_CAVCRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder creates every row of this table as
                    ' a FENNODEX_AIMS_CAVCRow.
                    RaiseEvent FENNODEX_AIMS_CAVCRowChanged(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' This runs before the change is committed, and an exception thrown by a handler
                ' propagates out of whatever operation changed the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowChanging(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read current
                ' column values get a DeletedRowInaccessibleException and must ask for the
                ' Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowDeleted(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' This fires before the row is marked Deleted, so handlers can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_CAVCRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CAVCRowDeleting(Me, New FENNODEX_AIMS_CAVCRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CAVCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_CAVCRow(ByVal row As FENNODEX_AIMS_CAVCRow)
                ' Rows.Remove takes the row out of the table entirely; unlike row.Delete, it
                ' leaves no Deleted row behind for a data adapter to send as a delete.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The complex type built here is returned to the XML serializer, and the DataSet
                ' schema it refers to is placed into xs as a side effect.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its full schema;
                ' the data held in this table plays no part.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' processed laxly, so an inline schema may come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the ADO.NET diffgram
                ' namespace, because MaxOccurs keeps its default of 1; that element carries the
                ' rows in diffgram form.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the DataSet's namespace, and tableTypeName to
                ' this class name, lets a reader tell which typed table the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FENNODEX_AIMS_CAVCDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' What is added to xs is the schema of the whole DataSet, which declares this
                ' table among others, not a schema for this table alone.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison below is needed only when xs already holds schemas for the same
                ' target namespace; otherwise control goes straight to the Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once with the DataSet schema, while s2 is rewritten for
                        ' each candidate schema in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 removes the previous candidate's bytes; without this,
                            ' the next candidate would be appended and the lengths would no longer
                            ' line up.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths skip the byte loop, so that candidate
                            ' is passed over.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. With two 100-byte
                                ' streams whose 10th bytes differ, the loop stops with s1.Position
                                ' at 10 rather than 100, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the schema is taken as already
                                ' present, and returning here skips the Add so xs does not get a
                                ' second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally runs on the early Return and on exceptions too, so both streams
                        ' are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for the namespace or no candidate passed
                ' the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spRollPendingListDataTable
            Inherits System.Data.TypedTableBase(Of spRollPendingListRow)
            
            ''' <summary>
            ''' The table name is set before InitClass, and InitClass runs between BeginInit and
            ''' EndInit so its schema setup is applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This builds a typed table that matches the settings of an existing untyped table.
            ''' table.DataSet is dereferenced, so the table passed in must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values, so a setting the source shared with its DataSet stays
                ' inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name.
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
            ''' The base constructor rebuilds the table from the serialized info, and InitVars runs
            ''' afterward; here InitVars has an empty body because this table keeps no column
            ''' fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state until their changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollPendingListRow
                Get
                    ' The cast holds because NewRowFromBuilder creates every row as an
                    ' spRollPendingListRow, and an out-of-range index throws from the Rows
                    ' indexer.
                    Return CType(Me.Rows(index),spRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events are raised from the OnRow overrides below, and their handlers receive
            ''' the row already cast to spRollPendingListRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowChanging As spRollPendingListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowChanged As spRollPendingListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowDeleting As spRollPendingListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollPendingListRowDeleted As spRollPendingListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRollPendingListRow(ByVal row As spRollPendingListRow)
                ' The row should come from NewspRollPendingListRow on this table; Rows.Add throws
                ' ArgumentException for a row that already belongs to another table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRollPendingListRow() As spRollPendingListRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast holds.
                Dim rowspRollPendingListRow As spRollPendingListRow = CType(Me.NewRow,spRollPendingListRow)
                ' The value array has zero entries, matching the zero columns this table defines,
                ' since InitClass adds none.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspRollPendingListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspRollPendingListRow)
                Return rowspRollPendingListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds its copy through CreateInstance, so the cast to this type
                ' holds. Only the schema is copied, not the rows, and InitVars then runs on the
                ' copy.
                Dim cln As spRollPendingListDataTable = CType(MyBase.Clone,spRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Clone depends on this returning an spRollPendingListDataTable; any other type
                ' would make its cast fail.
                Return New spRollPendingListDataTable()
            End Function
            
            ''' <summary>
            ''' This has no body because the table caches no column references; both the
            ''' serialization constructor and Clone call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' No columns are added here, so rows of this table carry no column values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The row returned is detached and does not appear in Rows until it is passed to
            ''' AddspRollPendingListRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRollPendingListRow() As spRollPendingListRow
                Return CType(Me.NewRow,spRollPendingListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Returning the typed row here is what makes the casts in Item,
                ' NewspRollPendingListRow and the event overrides succeed.
                Return New spRollPendingListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' This must name the same type that NewRowFromBuilder returns.
                Return GetType(spRollPendingListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base event fires first, and the typed event is built only when a handler is
                ' attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.spRollPendingListRowChangedEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowChanged(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a handler here propagates out of the operation that is
                ' changing the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.spRollPendingListRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowChanging(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row is already Deleted, so its current values can no longer be read, only
                ' its Original ones.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spRollPendingListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowDeleted(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row's values are still readable at this point, before it is marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spRollPendingListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spRollPendingListRowDeleting(Me, New spRollPendingListRowChangeEvent(CType(e.Row,spRollPendingListRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRollPendingListRow(ByVal row As spRollPendingListRow)
                ' This removes the row outright, leaving no Deleted row for change tracking,
                ' unlike row.Delete.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This works like the FENNODEX_AIMS_CAVCDataTable version, and only the tableTypeName
            ''' value differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value is the name of this class, which lets a reader tell this table
                ' apart from the other tables in the same DataSet schema.
                attribute2.FixedValue = "spRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Both tables add the same DsProGenBo schema, so when both are serialized into one
                ' set, the comparison below is what stops the second call from adding a second
                ' copy.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 keeps each candidate's bytes from piling onto the
                            ' previous one's.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams in step and stops at the first
                                ' unequal pair or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A pass that reaches the end of s1 takes the schema as present
                                ' and returns before xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' These Close calls run even when the method returns from inside the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Control reaches this point only when no existing schema for the namespace passed
                ' the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexMasterExtRow)
            
            ''' <summary>
            ''' These fields cache one DataColumn per column, so typed access does not have to look
            ''' columns up by name in Columns.
            ''' </summary>
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnFixedRate As System.Data.DataColumn
            
            Private columnSecFixedRate As System.Data.DataColumn
            
            Private columnFloatRate As System.Data.DataColumn
            
            Private columnFloatIndex As System.Data.DataColumn
            
            Private columnSecFloatIndex As System.Data.DataColumn
            
            Private columnFrequency As System.Data.DataColumn
            
            Private columnDayCountBasis As System.Data.DataColumn
            
            Private columnSecondPrincipal As System.Data.DataColumn
            
            Private columnSecondCurrency As System.Data.DataColumn
            
            Private columnValCode As System.Data.DataColumn
            
            Private columnWSPrice As System.Data.DataColumn
            
            Private columnCallPut As System.Data.DataColumn
            
            Private columnDerType As System.Data.DataColumn
            
            Private columnUnderlyingAsset As System.Data.DataColumn
            
            Private columnCapValue As System.Data.DataColumn
            
            Private columnFloorValue As System.Data.DataColumn
            
            Private columnDigitalBarrierInOut As System.Data.DataColumn
            
            Private columnSwapExRate As System.Data.DataColumn
            
            Private columnfPriceMultiple As System.Data.DataColumn
            
            Private columnMstRefPrice As System.Data.DataColumn
            
            Private columnAutoIncomeWithdrawal As System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set first, then InitClass runs inside a BeginInit and EndInit
            ''' pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexMasterExt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Only settings that differ from the source DataSet are copied, and the table passed
            ''' in must belong to a DataSet because table.DataSet is dereferenced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            ''' InitVars runs after the base constructor has restored the table from the serialized
            ''' info.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This returns the cached column object, which callers can use in expressions, sorts
            ''' or row indexers instead of the column name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events are declared here, and a handler receives the row already cast to
            ''' LorvoVexMasterExtRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanging As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' This is raised after a row change has been committed to the table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanged As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' This is raised while the row's current values are still readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleting As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' By the time this is raised, only the Original values of the row can be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleted As LorvoVexMasterExtRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
