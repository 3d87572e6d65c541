' Adds typed DataTable behaviour to two tables of the DsProAgyBo data set:
' sp_GetAgentListing_OverrideHistoryDataTable and spArchiveAgentAccountHstDataTable, the latter
' holding one integer RecCount column. Each table creates its own typed rows in NewRowFromBuilder,
' which is why the casts of e.Row and Rows(index) to the row type succeed. Each table also
' forwards the base DataTable row events to typed events after the base handlers run. The archive
' table builds its column in InitClass and caches it in a field that InitVars rebinds after
' cloning or deserialization. Both tables supply a GetTypedTableSchema hook for XML serialization,
' which adds the data set schema to the caller's schema set unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Collections.Generic
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetAgentListing_OverrideHistoryDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetAgentListing_OverrideHistoryRow)
            
            ''' <summary>
            ''' DataTable calls this whenever it builds a row, including through NewRow, so every
            ''' row this table creates is a sp_GetAgentListing_OverrideHistoryRow; the casts in the
            ''' event overrides below rely on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetAgentListing_OverrideHistoryRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs the row
            ''' type, for example to size typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetAgentListing_OverrideHistoryRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first so that handlers attached to the plain DataTable
                ' RowChanged event run before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' RaiseEvent with no handlers does nothing, so this test only avoids building the
                ' event-args object when nobody is listening.
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowChanged(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row,sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so a typed handler that throws here can
                ' stop the change in the same way a base RowChanging handler can.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowChanging(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row,sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after the row is marked deleted; its field values can then only be read
                ' through the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowDeleted(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row,sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect, while the row's current values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowDeleting(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row,sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetAgentListing_OverrideHistoryRow(ByVal row As sp_GetAgentListing_OverrideHistoryRow)
                ' Rows.Remove takes the row out of the collection at once rather than leaving it
                ' in the Deleted state, so a later adapter update will not see it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider hook on the table class, this returns the complex
            ''' type describing the table and registers the data set schema in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set is built only to read its Namespace and its serializable
                ' schema; no data is loaded into it.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' Allows zero or more elements of the XML Schema namespace, so an inline schema
                ' may come before the table data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' One element in the diffgram namespace is required; MaxOccurs keeps its default
                ' of one, so exactly one diffgram block is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the data set namespace and this table's type name, so a
                ' reader can map the XML back to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetAgentListing_OverrideHistoryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole data set schema is registered, not one for this table alone, because
                ' the table type lives inside that schema's target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when xs already holds some schema for this namespace;
                ' otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1; each schema already in xs
                        ' is written into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 on each pass, so bytes from an earlier
                            ' schema never remain behind a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths mean the schemas differ, so the byte loop is skipped
                            ' for that schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 read to its end means every byte matched, so the identical
                                ' schema is already present and the type is returned without
                                ' adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether a match returned early or
                        ' the loop ran out.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or none of its schemas match
                ' byte for byte; a differing schema with the same namespace is added beside the
                ' existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spArchiveAgentAccountHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of spArchiveAgentAccountHstRow)
            
            ''' <summary>
            ''' Cached RecCount column, set by InitClass on construction and by InitVars after Clone
            ''' or deserialization; RecCountColumn returns this field.
            ''' </summary>
            Private columnRecCount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Table name is set before the column is built; BeginInit and EndInit bracket
                ' InitClass so the column is added during initialization.
                MyBase.New
                Me.TableName = "spArchiveAgentAccountHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an existing table, but CaseSensitive, Locale and Namespace
                ' only where they differ from its data set, so matching values are left to follow
                ' this table's own data set.
                MyBase.New
                Me.TableName = table.TableName
                ' Reads table.DataSet, so the passed table must belong to a data set or this line
                ' throws.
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
                ' Columns come back from the serialized data, so InitVars only rebinds the cached
                ' column field by name instead of building the column again.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecCountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecCount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count counts rows marked Deleted that have not yet been accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spArchiveAgentAccountHstRow
                Get
                    ' The cast holds because rows are built by NewRowFromBuilder; an index outside
                    ' 0 to Count minus 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),spArchiveAgentAccountHstRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spArchiveAgentAccountHstRowChanging As spArchiveAgentAccountHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spArchiveAgentAccountHstRowChanged As spArchiveAgentAccountHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spArchiveAgentAccountHstRowDeleting As spArchiveAgentAccountHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spArchiveAgentAccountHstRowDeleted As spArchiveAgentAccountHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspArchiveAgentAccountHstRow(ByVal row As spArchiveAgentAccountHstRow)
                ' Adds a row made by NewspArchiveAgentAccountHstRow; a row already in a table
                ' cannot be added again.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspArchiveAgentAccountHstRow(ByVal RecCount As Integer) As spArchiveAgentAccountHstRow
                ' NewRow gives a detached typed row; its values are set through ItemArray before
                ' it joins the table.
                Dim rowspArchiveAgentAccountHstRow As spArchiveAgentAccountHstRow = CType(Me.NewRow,spArchiveAgentAccountHstRow)
                ' The array order matches the column order, with RecCount as the only column; for
                ' RecCount 5 the new row's RecCount reads back as 5.
                Dim columnValuesArray() As Object = New Object() {RecCount}
                rowspArchiveAgentAccountHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspArchiveAgentAccountHstRow)
                Return rowspArchiveAgentAccountHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, then InitVars points the
                ' clone's cached column at its own column instead of one belonging to this table.
                Dim cln As spArchiveAgentAccountHstDataTable = CType(MyBase.Clone,spArchiveAgentAccountHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base Clone and Copy, so copies come back as this typed table rather
                ' than a plain DataTable.
                Return New spArchiveAgentAccountHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name; if no column named RecCount exists, the field
                ' becomes Nothing and RecCountColumn returns Nothing.
                Me.columnRecCount = MyBase.Columns("RecCount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The Integer column carries no namespace and maps to an XML element, so RecCount
                ' is written as a child element of each row.
                Me.columnRecCount = New Global.System.Data.DataColumn("RecCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecCount)
                ' ReadOnly stops RecCount from being changed through the row once it holds a value
                ' in the table.
                Me.columnRecCount.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspArchiveAgentAccountHstRow() As spArchiveAgentAccountHstRow
                ' The row returned is detached; it is not counted in Rows until
                ' AddspArchiveAgentAccountHstRow or Rows.Add is called.
                Return CType(Me.NewRow,spArchiveAgentAccountHstRow)
            End Function
            
            ''' <summary>
            ''' Every row this table builds comes from here, so all its rows are
            ''' spArchiveAgentAccountHstRow instances.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spArchiveAgentAccountHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spArchiveAgentAccountHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first, then the typed event, and the args are only created
                ' when a typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.spArchiveAgentAccountHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowChanged(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row,spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here stops the pending change before it is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.spArchiveAgentAccountHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowChanging(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row,spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' After deletion the row's current values can no longer be read; only its Original
                ' version remains.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spArchiveAgentAccountHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowDeleted(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row,spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row's values can still be read, before it is marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spArchiveAgentAccountHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowDeleting(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row,spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespArchiveAgentAccountHstRow(ByVal row As spArchiveAgentAccountHstRow)
                ' Removes the row outright, so it will not appear as a pending deletion for an
                ' adapter update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Follows the same steps as the schema hook of the first table, but with this table's
            ''' type name in the fixed tableTypeName attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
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
                ' The namespace comes from a newly built data set, so it reflects the data set's
                ' defined namespace rather than any live instance's setting.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spArchiveAgentAccountHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Both tables register this same data set schema, so calling both hooks on one xs
                ' adds it only once when the two serialized copies match.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the candidate bytes and is compared against each existing
                        ' schema in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Each existing schema is written into an emptied s2 before
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or when every byte of s1 has
                                ' been read.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full match returns early, so xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No byte-identical schema was found, so the data set schema is added to xs before
                ' the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
