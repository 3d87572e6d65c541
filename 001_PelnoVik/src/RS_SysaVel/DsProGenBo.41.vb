' Two typed DataTable classes nested in the DsProGenBo DataSet, each holding one read-only string
' column named TestMessage. New rows come from NewRow, which calls back into NewRowFromBuilder so
' every row is of the typed row class, and the Add overloads then place them in Rows. The column
' field is set by InitClass when a table is built from scratch, and set again by InitVars after
' Clone or deserialization, so TestMessageColumn depends on one of those having run. The On*
' overrides let the base DataTable do its work first and then repeat each notification as a typed
' event. GetTypedTableSchema supplies the XML schema used for serialization and adds the DataSet's
' schema to the caller's set unless an equal one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_EodLCDCheckBNDDataTable
            Inherits TypedTableBase(Of sp_EodLCDCheckBNDRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling, and only when at least one
            ''' handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowDeleting As sp_EodLCDCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted in the same way, after the row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowDeleted As sp_EodLCDCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere; DataRowCollection.Add throws if the row already belongs
            ''' to this or another table, so pass a detached row from Newsp_EodLCDCheckBNDRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call; for example Addsp_EodLCDCheckBNDRow("OK")
            ''' returns an attached row whose TestMessage is "OK", and a string longer than the
            ''' column's MaxLength makes the assignment throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodLCDCheckBNDRow(ByVal TestMessage As String) As sp_EodLCDCheckBNDRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' cannot fail.
                Dim rowsp_EodLCDCheckBNDRow As sp_EodLCDCheckBNDRow = CType(Me.NewRow,sp_EodLCDCheckBNDRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                ' The value is set while the row is still detached, before Rows.Add, because the
                ' column is ReadOnly and rejects edits once the row is in the table.
                rowsp_EodLCDCheckBNDRow.ItemArray = columnValuesArray
                ' Adding raises the changing and changed events with the Add action.
                Me.Rows.Add(rowsp_EodLCDCheckBNDRow)
                Return rowsp_EodLCDCheckBNDRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not this class's private field, so the copy's
            ''' column reference has to be looked up again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_EodLCDCheckBNDDataTable = CType(MyBase.Clone,sp_EodLCDCheckBNDDataTable)
                ' Without this, the clone's TestMessageColumn would stay Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create an instance of this typed class rather than a plain
            ''' DataTable when it makes copies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_EodLCDCheckBNDDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the field to the existing column by name; if no column named TestMessage
            ''' exists, the field becomes Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            ''' <summary>
            ''' Defines the schema of a fresh table: one string column, read-only, capped at
            ''' MaxLength characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTestMessage = New DataColumn("TestMessage", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                Me.columnTestMessage.ReadOnly = true
                Me.columnTestMessage.MaxLength = 52
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not counted in Rows until it is passed to
            ''' Addsp_EodLCDCheckBNDRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodLCDCheckBNDRow() As sp_EodLCDCheckBNDRow
                Return CType(Me.NewRow,sp_EodLCDCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row this table creates is an
            ''' sp_EodLCDCheckBNDRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_EodLCDCheckBNDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_EodLCDCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so the untyped RowChanged event fires, then raises the typed
            ''' event only when a handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached,
                ' which skips the cast and the allocation.
                If (Not (Me.sp_EodLCDCheckBNDRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowChanged(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Calls the base first so the untyped RowChanging event fires, then repeats it as the
            ''' typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodLCDCheckBNDRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowChanging(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is marked deleted and passes the typed row and its action on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodLCDCheckBNDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowDeleted(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before deletion and repeats the base notification as the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodLCDCheckBNDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowDeleting(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change right away, so the deleting and
            ''' deleted events fire and the row leaves the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table to the XmlSerializer. It returns a complex type that holds XML
            ''' Schema content followed by a diffgram, and it registers the DataSet's own schema in
            ''' xs at most once for each matching content.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DsProGenBo provides the namespace and the full schema that the table type
                ' refers to.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Inline schema content from the XML Schema namespace, optional and unbounded,
                ' with lax validation.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The diffgram element with the row data must occur at least once; MaxOccurs stays
                ' at its default of one.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let a reader match the XML to
                ' this table class.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodLCDCheckBNDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema that is added to xs, or found already there, below.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace are compared; if there are none, the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Written once outside the loop, so each candidate is serialized and
                        ' compared against the same bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clears s2 so one stream can be reused for every candidate schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so candidates of a different size are
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Moves both streams forward together and stops at the first byte
                                ' that differs or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding a second copy of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit, including the early return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in xs matched, so the DataSet schema is registered before
                ' the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodPYTMCheckBNDDataTable
            Inherits TypedTableBase(Of sp_EodPYTMCheckBNDRow)
            
            ''' <summary>
            ''' Set by InitClass or InitVars and returned by TestMessageColumn; it is the only
            ''' column of this table.
            ''' </summary>
            Private columnTestMessage As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit wrap InitClass so the column is added as one initialization
            ''' step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodPYTMCheckBND"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table settings from an existing table. The table must belong to a DataSet,
            ''' because table.DataSet is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Only a value that differs from the DataSet's is copied. For example, a table
                ' with CaseSensitive True inside a DataSet with False keeps True, while equal
                ' values are left for the DataSet to supply.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their name strings, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during deserialization, where the base restores the columns, so InitVars only
            ''' has to set the field again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Nothing until InitClass or InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As DataColumn
                Get
                    Return Me.columnTestMessage
                End Get
            End Property
            
            ''' <summary>
            ''' The number of rows in Rows, including rows marked deleted but not yet accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' A typed index into Rows; an index outside 0 to Count minus 1 throws from the
            ''' underlying collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPYTMCheckBNDRow
                Get
                    Return CType(Me.Rows(index),sp_EodPYTMCheckBNDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging once the base has handled the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowChanging As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once the base has handled the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowChanged As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Declared for delete notifications on this table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowDeleting As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Declared for delete notifications after a row is marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowDeleted As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and must come from this table, or DataRowCollection.Add
            ''' throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPYTMCheckBNDRow(ByVal row As sp_EodPYTMCheckBNDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Same flow as in the table above: make a typed row, set its value while it is
            ''' detached, add it, and return it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPYTMCheckBNDRow(ByVal TestMessage As String) As sp_EodPYTMCheckBNDRow
                Dim rowsp_EodPYTMCheckBNDRow As sp_EodPYTMCheckBNDRow = CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                ' Set before Rows.Add because the ReadOnly column rejects edits once the row is
                ' attached.
                rowsp_EodPYTMCheckBNDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPYTMCheckBNDRow)
                Return rowsp_EodPYTMCheckBNDRow
            End Function
            
            ''' <summary>
            ''' The field is looked up again on the copy, since the base Clone does not carry it
            ''' over.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_EodPYTMCheckBNDDataTable = CType(MyBase.Clone,sp_EodPYTMCheckBNDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base class a typed instance when it copies this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_EodPYTMCheckBNDDataTable()
            End Function
            
            ''' <summary>
            ''' Finds the column by name; returns Nothing if the column is absent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            ''' <summary>
            ''' Builds the single string column; this table caps it at a MaxLength that differs from
            ''' the first table's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTestMessage = New DataColumn("TestMessage", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                Me.columnTestMessage.ReadOnly = true
                Me.columnTestMessage.MaxLength = 47
            End Sub
            
            ''' <summary>
            ''' The row stays detached until it is added, so it is not counted by Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPYTMCheckBNDRow() As sp_EodPYTMCheckBNDRow
                Return CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow so every row created here is an sp_EodPYTMCheckBNDRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_EodPYTMCheckBNDRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_EodPYTMCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' Base notification first, then the typed event, which is raised only when a handler
            ''' is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPYTMCheckBNDRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowChanged(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
