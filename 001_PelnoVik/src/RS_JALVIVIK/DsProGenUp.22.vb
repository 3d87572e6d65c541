' Defines a typed table, nested in the DsProGenUp dataset, whose rows carry two string columns:
' sType, at most 30 characters, and sMsg, at most 200. The public constructor creates the columns
' through InitClass. The deserialization constructor and Clone instead re-bind the column fields
' by name through InitVars. Typed accessors, add and remove helpers and the row-change overrides
' all work on rows of the typed row class that NewRowFromBuilder creates. GetTypedTableSchema
' supplies the XML schema for this table and adds the dataset's schema to the caller's set unless
' a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' The schema-provider attribute makes XML serialization call the shared
        ''' GetTypedTableSchema for this type's schema instead of inferring one from its members.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_CorpEvtCheck2SecurityExerciseDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CorpEvtCheck2SecurityExerciseRow)
            
            ''' <summary>
            ''' Stays Nothing until InitClass or InitVars assigns it; sTypeColumn returns this field
            ''' as it is.
            ''' </summary>
            Private columnsType As Global.System.Data.DataColumn
            
            Private columnsMsg As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CorpEvtCheck2SecurityExercise"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two cultures with the same name
                ' count as equal.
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
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only looks up the existing columns instead of adding new ones.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sMsgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsMsg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the Rows collection, whatever its row state, including
                    ' rows marked deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CorpEvtCheck2SecurityExerciseRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row this table
                    ' creates a typed row; an index outside 0 to Count-1 throws from the Rows
                    ' collection.
                    Return CType(Me.Rows(index),sp_CorpEvtCheck2SecurityExerciseRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, after the base
            ''' handling has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CorpEvtCheck2SecurityExerciseRowChanging As sp_CorpEvtCheck2SecurityExerciseRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CorpEvtCheck2SecurityExerciseRowChanged As sp_CorpEvtCheck2SecurityExerciseRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CorpEvtCheck2SecurityExerciseRowDeleting As sp_CorpEvtCheck2SecurityExerciseRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CorpEvtCheck2SecurityExerciseRowDeleted As sp_CorpEvtCheck2SecurityExerciseRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CorpEvtCheck2SecurityExerciseRow(ByVal row As sp_CorpEvtCheck2SecurityExerciseRow)
                ' The row must be detached and made by this table, for example through
                ' Newsp_CorpEvtCheck2SecurityExerciseRow; adding a row that is already attached
                ' throws.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CorpEvtCheck2SecurityExerciseRow(ByVal sType As String, ByVal sMsg As String) As sp_CorpEvtCheck2SecurityExerciseRow
                ' ItemArray follows column ordinal order, which InitClass fixed as sType then
                ' sMsg. For example, ("A", "done") yields a row whose sType is "A" and whose sMsg
                ' is "done". A value longer than the column's MaxLength is rejected when it is
                ' assigned.
                Dim rowsp_CorpEvtCheck2SecurityExerciseRow As sp_CorpEvtCheck2SecurityExerciseRow = CType(Me.NewRow,sp_CorpEvtCheck2SecurityExerciseRow)
                Dim columnValuesArray() As Object = New Object() {sType, sMsg}
                rowsp_CorpEvtCheck2SecurityExerciseRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_CorpEvtCheck2SecurityExerciseRow)
                Return rowsp_CorpEvtCheck2SecurityExerciseRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the columns,
                ' but not this class's fields, so InitVars must re-bind them or the column
                ' properties of the clone would return Nothing.
                Dim cln As sp_CorpEvtCheck2SecurityExerciseDataTable = CType(MyBase.Clone,sp_CorpEvtCheck2SecurityExerciseDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this wherever it needs a new empty table, such as Clone and
                ' Copy, so those copies keep the typed class.
                Return New sp_CorpEvtCheck2SecurityExerciseDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name. If a column with that name is absent, the lookup gives
                ' Nothing and the matching Column property returns Nothing.
                Me.columnsType = MyBase.Columns("sType")
                Me.columnsMsg = MyBase.Columns("sMsg")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls fixes the ordinals: sType is 0 and sMsg is 1. The
                ' add-by-values overload depends on that order.
                Me.columnsType = New Global.System.Data.DataColumn("sType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsType)
                Me.columnsMsg = New Global.System.Data.DataColumn("sMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsMsg)
                ' These limits apply to every assignment, so a 31-character sType or a
                ' 201-character sMsg is refused.
                Me.columnsType.MaxLength = 30
                Me.columnsMsg.MaxLength = 200
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CorpEvtCheck2SecurityExerciseRow() As sp_CorpEvtCheck2SecurityExerciseRow
                ' Returns a detached row carrying the column defaults; it joins the table only
                ' once it is passed to Rows.Add or Addsp_CorpEvtCheck2SecurityExerciseRow.
                Return CType(Me.NewRow,sp_CorpEvtCheck2SecurityExerciseRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates passes through here, which keeps the casts in Item
                ' and in the event overrides valid.
                Return New sp_CorpEvtCheck2SecurityExerciseRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table holds, so the row array it
                ' creates matches the typed rows.
                Return GetType(sp_CorpEvtCheck2SecurityExerciseRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handling runs first. The typed event is raised only when a handler is
                ' attached, so no event arguments are built when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_CorpEvtCheck2SecurityExerciseRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_CorpEvtCheck2SecurityExerciseRowChanged(Me, New sp_CorpEvtCheck2SecurityExerciseRowChangeEvent(CType(e.Row,sp_CorpEvtCheck2SecurityExerciseRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied; an exception thrown by a handler cancels
                ' the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_CorpEvtCheck2SecurityExerciseRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_CorpEvtCheck2SecurityExerciseRowChanging(Me, New sp_CorpEvtCheck2SecurityExerciseRowChangeEvent(CType(e.Row,sp_CorpEvtCheck2SecurityExerciseRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so a handler cannot read its
                ' current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_CorpEvtCheck2SecurityExerciseRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_CorpEvtCheck2SecurityExerciseRowDeleted(Me, New sp_CorpEvtCheck2SecurityExerciseRowChangeEvent(CType(e.Row,sp_CorpEvtCheck2SecurityExerciseRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read the row's
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_CorpEvtCheck2SecurityExerciseRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_CorpEvtCheck2SecurityExerciseRowDeleting(Me, New sp_CorpEvtCheck2SecurityExerciseRowChangeEvent(CType(e.Row,sp_CorpEvtCheck2SecurityExerciseRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CorpEvtCheck2SecurityExerciseRow(ByVal row As sp_CorpEvtCheck2SecurityExerciseRow)
                ' Remove detaches the row completely, unlike calling Delete on the row, which only
                ' marks it Deleted until changes are accepted.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This fresh dataset serves only as the source of the namespace and of the schema
                ' that is compared with the set's schemas.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs stands for an unbounded count; any2 keeps the
                ' default maximum of one.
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
                attribute2.FixedValue = "sp_CorpEvtCheck2SecurityExerciseDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The caller's schema set is searched for an equal schema below before anything is
                ' added to it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1. The s2 stream is emptied with
                        ' SetLength(0) and reused for each candidate in the same target namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter, and the byte loop runs only
                            ' when it passes. The loop stops at the first differing byte or at the
                            ' end of s1. With two 500-byte schemas that differ at byte 120, s1
                            ' stops at position 120 rather than 500, so the search moves on to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' then returned without adding a duplicate schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on both exits, the early Return
                        ' and the normal end of the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema in this target namespace, or when none of its
                ' schemas in that namespace matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
