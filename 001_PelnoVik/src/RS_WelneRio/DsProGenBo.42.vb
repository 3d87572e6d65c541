' Defines typed DataTables nested in the DsProGenBo dataset. Each table has one read-only string
' column, TestMessage, limited to 52 characters in sp_EodLCDCheckBNDDataTable and 47 in
' sp_EodPYTMCheckBNDDataTable. The parameterless constructor builds the column through InitClass.
' After cloning or deserialization, InitVars instead re-finds the existing column by name and
' stores it in the cached field. Rows are created through NewRow, which calls NewRowFromBuilder,
' so the casts to the typed row types hold, and base row events are passed on as typed events.
' GetTypedTableSchema gives the XML serializer a schema type and registers the dataset schema in
' the caller's set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_EodLCDCheckBNDDataTable
            Inherits TypedTableBase(Of sp_EodLCDCheckBNDRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is removed; handlers receive the row already
            ''' cast to sp_EodLCDCheckBNDRow, along with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowDeleting As sp_EodLCDCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has happened, with the same typed row and
            ''' action as the Deleting event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowDeleted As sp_EodLCDCheckBNDRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
                ' The row must be a detached row made by this table's NewRow; Rows.Add throws if
                ' the row already belongs to this table or to another one.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodLCDCheckBNDRow(ByVal TestMessage As String) As sp_EodLCDCheckBNDRow
                ' NewRow goes through NewRowFromBuilder, which builds a sp_EodLCDCheckBNDRow, so
                ' this cast cannot fail.
                Dim rowsp_EodLCDCheckBNDRow As sp_EodLCDCheckBNDRow = CType(Me.NewRow,sp_EodLCDCheckBNDRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                ' The value is set while the row is still detached, because TestMessage is
                ' read-only and cannot be changed once the row is in the table. MaxLength is
                ' checked here too, so a 53-character message throws before the row is ever added.
                rowsp_EodLCDCheckBNDRow.ItemArray = columnValuesArray
                ' Adding the row raises the Changing and Changed events with action Add, which
                ' then reach the typed events through the overrides below.
                Me.Rows.Add(rowsp_EodLCDCheckBNDRow)
                Return rowsp_EodLCDCheckBNDRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone makes the new table by calling CreateInstance and then copies
                ' this table's schema into it.
                Dim cln As sp_EodLCDCheckBNDDataTable = CType(MyBase.Clone,sp_EodLCDCheckBNDDataTable)
                ' Without this call the cloned table's cached column field would not point at the
                ' TestMessage column the clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class means Clone and other base copies produce a
                ' sp_EodLCDCheckBNDDataTable and not a plain DataTable.
                Return New sp_EodLCDCheckBNDDataTable()
            End Function
            
            ''' <summary>
            ''' Re-finds the existing column by name instead of creating it; used where the columns
            ''' already exist, since calling InitClass again would try to add a second column named
            ''' TestMessage.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element of each row in
                ' XML.
                Me.columnTestMessage = New DataColumn("TestMessage", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                ' ReadOnly is set after the column is added; from then on, values can be written
                ' only while a row is detached, as the Add overload does.
                Me.columnTestMessage.ReadOnly = true
                ' Assigning a string longer than 52 characters to this column raises an exception.
                Me.columnTestMessage.MaxLength = 52
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodLCDCheckBNDRow() As sp_EodLCDCheckBNDRow
                ' Returns a detached row; the caller fills it and then passes it to
                ' Addsp_EodLCDCheckBNDRow.
                Return CType(Me.NewRow,sp_EodLCDCheckBNDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This is the factory the base NewRow uses, which is what makes every row of this
                ' table a sp_EodLCDCheckBNDRow.
                Return New sp_EodLCDCheckBNDRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Lets the base class build arrays of the typed row type rather than plain
                ' DataRow.
                Return GetType(sp_EodLCDCheckBNDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before typed ones; the check on the backing delegate means no wrapper event
                ' object is allocated when nobody is subscribed.
                If (Not (Me.sp_EodLCDCheckBNDRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowChanged(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Same pattern as OnRowChanged; an exception thrown by a typed Changing handler
                ' stops the change, just as one from a base handler would.
                If (Not (Me.sp_EodLCDCheckBNDRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowChanging(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row passed here is already marked deleted, so handlers reading its current
                ' values will get an exception.
                If (Not (Me.sp_EodLCDCheckBNDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowDeleted(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Runs before the deletion; the row's values can still be read here.
                If (Not (Me.sp_EodLCDCheckBNDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowDeleting(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
                ' Rows.Remove acts like Delete followed by AcceptChanges: the deleting events
                ' fire, but no pending deletion is left for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called by the XML serializer through XmlSchemaProviderAttribute. It returns an
            ''' anonymous complex type that wraps an inline schema and diffgram content, and it
            ''' makes sure the dataset schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' Allows zero or more elements from the XML Schema namespace with lax validation,
                ' which is where an inline schema can appear.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is required.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' These fixed attributes record the dataset namespace and the table type name, so
                ' a reader can match the content to this table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodLCDCheckBNDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds a schema with the same target
                ' namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As New IO.MemoryStream()
                    Dim s2 As New IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once to s1, and each candidate is written
                        ' to s2 so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clearing s2 for each candidate keeps earlier bytes from being
                            ' counted in the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so a byte scan runs only
                            ' when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The position test comes first, so ReadByte is never called past
                                ' the end. Example: with two 300-byte schemas that differ at the
                                ' tenth byte, the loop stops with s1 at position 10, the check
                                ' below fails, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched; the identical schema
                                ' is already registered, so it is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs even when the Return inside the loop exits early, so both streams
                        ' are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is missing or when no existing schema matched byte
                ' for byte.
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
            ''' Holds the TestMessage column; InitClass or InitVars sets it, and TestMessageColumn
            ''' returns it.
            ''' </summary>
            Private columnTestMessage As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodPYTMCheckBND"
                ' BeginInit and EndInit bracket the column setup, so the table is treated as
                ' initializing while InitClass runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This copy constructor copies table-level settings only and creates no columns.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' source's dataset, so values that match keep following the dataset. The source
                ' table must belong to a DataSet, because it is read here without a check.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base restores columns from the serialized data, so only the field lookup is
                ' needed here.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As DataColumn
                Get
                    Return Me.columnTestMessage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) hides this property from designer property grids; it counts
                    ' every row in the collection, including ones marked deleted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPYTMCheckBNDRow
                Get
                    ' An index outside 0 to Count - 1 throws from the row collection; the cast
                    ' holds because NewRowFromBuilder creates every row.
                    Return CType(Me.Rows(index),sp_EodPYTMCheckBNDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events carry the row as sp_EodPYTMCheckBNDRow; OnRowChanged below raises
            ''' the Changed one.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowChanging As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowChanged As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowDeleting As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowDeleted As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPYTMCheckBNDRow(ByVal row As sp_EodPYTMCheckBNDRow)
                ' The row must be detached and must come from this table's NewRow.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPYTMCheckBNDRow(ByVal TestMessage As String) As sp_EodPYTMCheckBNDRow
                ' The cast holds because NewRowFromBuilder supplies sp_EodPYTMCheckBNDRow
                ' instances.
                Dim rowsp_EodPYTMCheckBNDRow As sp_EodPYTMCheckBNDRow = CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                ' The value is set before Rows.Add because the read-only column rejects edits once
                ' the row is attached; a 48-character message is rejected by the 47-character
                ' limit.
                rowsp_EodPYTMCheckBNDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPYTMCheckBNDRow)
                Return rowsp_EodPYTMCheckBNDRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' InitVars re-points the cached column field at the clone's own TestMessage
                ' column.
                Dim cln As sp_EodPYTMCheckBNDDataTable = CType(MyBase.Clone,sp_EodPYTMCheckBNDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and copy operations create this typed table.
                Return New sp_EodPYTMCheckBNDDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up the existing column instead of creating one, as is needed after Clone
                ' and deserialization.
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column serializes as a child element, with a string type and no expression.
                Me.columnTestMessage = New DataColumn("TestMessage", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                ' Values can be written only while a row is detached, which is the order the Add
                ' overload follows.
                Me.columnTestMessage.ReadOnly = true
                ' Longer strings are rejected when assigned, e.g. 48 characters throws.
                Me.columnTestMessage.MaxLength = 47
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPYTMCheckBNDRow() As sp_EodPYTMCheckBNDRow
                ' The caller fills the detached row and then adds it with
                ' Addsp_EodPYTMCheckBNDRow.
                Return CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow uses this factory, so every row in this table is typed.
                Return New sp_EodPYTMCheckBNDRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Gives the base class the row type for building typed row arrays.
                Return GetType(sp_EodPYTMCheckBNDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handlers run first, and the typed event args are built only when a
                ' handler is attached.
                If (Not (Me.sp_EodPYTMCheckBNDRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowChanged(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
