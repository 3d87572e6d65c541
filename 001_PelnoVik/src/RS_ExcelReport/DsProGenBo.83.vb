Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class _RadarAuditTrnDataTable
            Inherits TypedTableBase(Of _RadarAuditTrnRow)
            
            ''' <summary>
            ''' Supplies the XML schema type for this table. The data set's full schema is added to
            ''' xs at most once per identical copy, so several tables can share one set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type has no elements of its own: a sequence of two
                ' wildcards and two fixed attributes. The data set's full schema goes into xs, so
                ' readers resolve this table's content through that shared schema.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built on each call, only to read its Namespace and its
                ' serializable schema, so each call pays for constructing a whole data set.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Zero or more elements from the XML Schema namespace, taken leniently.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 lets the inline schema be absent entirely, as when only the diffgram
                ' is written.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates an element only when a matching declaration is known
                ' and otherwise accepts it unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Order in the sequence matters: schema elements come first, then the diffgram.
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Exactly one diffgram element is required, which carries the rows and their
                ' change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' MaxOccurs is left at its default of 1, so a second diffgram element would not
                ' match this particle.
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the data set's namespace, so a reader can match the table to this data
                ' set.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_RadarAuditTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The particle is attached only after both wildcards are in the sequence, so the
                ' type carries the full content model.
                type.Particle = sequence
                ' The schema comes from ds, not from this table, so every table of the data set
                ' contributes the same schema with the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds a schema with this target namespace is a
                ' byte-level comparison needed; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized bytes of this data set's schema; s2 is reused for
                    ' each candidate schema already in xs.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serialized once, before the loop, because dsSchema does not change
                        ' between candidates.
                        dsSchema.Write(s1)
                        ' Only schemas sharing dsSchema's target namespace are enumerated, so
                        ' schemas for other namespaces in xs are never compared.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears the previous candidate's bytes so each schema in this
                            ' namespace is compared on its own, while s1 is written only once.
                            s2.SetLength(0)
                            ' Each candidate is serialized with the same Write call as dsSchema,
                            ' so identical schemas yield identical bytes and the comparison can be
                            ' done byte by byte.
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so the byte comparison is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their ends, so both are
                                ' rewound before reading. Example: with two 500-byte buffers that
                                ' first differ at offset 37, the loop stops with s1.Position at
                                ' 38, not 500, and the next candidate is tried.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1; lengths
                                ' are equal here, so s2 never runs out first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so an identical
                                ' schema is already in the set and adding it again is skipped.
                                If (s1.Position = s1.Length) Then
                                    ' Returns without calling xs.Add, so repeated calls for tables
                                    ' of the same data set leave one copy of the schema in the
                                    ' set. The Finally block still runs on this path.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well, so both buffers are closed on every
                        ' path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set lacks this namespace or no schema in it is byte-identical
                ' to this data set's schema.
                xs.Add(dsSchema)
                ' When xs already holds a schema with this namespace but none is byte-identical,
                ' this one is added alongside it rather than replacing it.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spRollTBDataTable
            Inherits TypedTableBase(Of spRollTBRow)
            
            ''' <summary>
            ''' Builds an empty table named for its data set slot. InitClass runs between BeginInit
            ''' and EndInit so that column setup is applied as one initialization.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name ties the table to its place in the data set and in XML.
                Me.TableName = "spRollTB"
                ' BeginInit defers the base class's initialization work until EndInit, so
                ' InitClass can configure the table in any order.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Used to wrap an existing table's settings in this typed class. Only the name and
            ''' table-level settings are copied; the shown code copies no columns or rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' table.DataSet is read below without a check, so the source table must belong to
                ' a data set or a NullReferenceException follows.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' data set's, so values equal to the data set's stay inherited rather than pinned
                ' on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, not by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no inherit-from-data-set comparison and are
                ' always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor restores the table from info, and
            ''' InitVars then runs against the restored state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' A table with no rows returns 0; the value always equals Rows.Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollTBRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the Rows collection. The
                    ' cast holds because rows of this table are created through NewRowFromBuilder
                    ' as spRollTBRow.
                    Return CType(Me.Rows(index),spRollTBRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events are raised from the row-event overrides below, each with the row
            ''' cast to spRollTBRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowChanging As spRollTBRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been applied, from OnRowChanged.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowChanged As spRollTBRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, from OnRowDeleting, so a handler can still read the
            ''' row's current values.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowDeleting As spRollTBRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after deletion, from OnRowDeleted.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowDeleted As spRollTBRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRollTBRow(ByVal row As spRollTBRow)
                ' The row must come from this table, for example from NewspRollTBRow; adding a row
                ' that belongs to another table or is already in this one throws.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRollTBRow() As spRollTBRow
                ' NewRow yields this row type because of NewRowFromBuilder below.
                Dim rowspRollTBRow As spRollTBRow = CType(Me.NewRow,spRollTBRow)
                ' A zero-length value array sets no column, so every column keeps its default.
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' Assigning the empty array still goes through the row's value-setting path, so
                ' the new row holds column defaults when it is added on the next line.
                rowspRollTBRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspRollTBRow)
                ' The returned row is already attached, so callers set its values afterwards and
                ' each change raises the row-changing events.
                Return rowspRollTBRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to
                ' spRollTBDataTable succeeds. It copies structure, not rows.
                Dim cln As spRollTBDataTable = CType(MyBase.Clone,spRollTBDataTable)
                ' The clone has its own column objects, so InitVars must run on it rather than
                ' sharing this table's bindings.
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets Clone and other base-class copies
                ' stay spRollTBDataTable.
                Return New spRollTBDataTable()
            End Function
            
            ''' <summary>
            ''' Called after cloning and after deserialization, the two paths where the table's
            ''' columns exist but have not been bound through InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Runs only from the public constructor, inside the BeginInit and EndInit bracket.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRollTBRow() As spRollTBRow
                ' The row is created detached: it uses this table's schema but is not in Rows
                ' until passed to AddspRollTBRow.
                Return CType(Me.NewRow,spRollTBRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates passes through here, which is what makes the casts
                ' in Item, NewspRollTBRow and the event overrides valid.
                Return New spRollTBRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type wherever it needs the row type, for example when
                ' building typed row arrays.
                Return GetType(spRollTBRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first, so base-level RowChanged handlers see the
                ' change before typed handlers do.
                MyBase.OnRowChanged(e)
                ' Checking the event's backing field first skips building the typed event argument
                ' when nobody has subscribed.
                If (Not (Me.spRollTBRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through, so handlers can tell an add from a change, a
                    ' commit or a rollback.
                    RaiseEvent spRollTBRowChanged(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is applied. An exception thrown by a handler stops the
                ' change.
                MyBase.OnRowChanging(e)
                ' The null check avoids allocating the typed argument when no handler is attached.
                If (Not (Me.spRollTBRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRollTBRowChanging(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The typed event follows the base notification, the same as for the other row
                ' events.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spRollTBRowDeletedEvent) Is Nothing) Then
                    ' By this point the row is in the Deleted state or detached, so handlers
                    ' should not expect its current values to be readable.
                    RaiseEvent spRollTBRowDeleted(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spRollTBRowDeletingEvent) Is Nothing) Then
                    ' Raised while the row still holds its current values, before the deletion is
                    ' carried out.
                    RaiseEvent spRollTBRowDeleting(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRollTBRow(ByVal row As spRollTBRow)
                ' Rows.Remove takes the row out of the collection outright instead of marking it
                ' Deleted, so no pending deletion is left for a later update to see.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema export as the audit-trail table, differing only in the tableTypeName
            ''' value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A separate data set instance is built here as well, so this table and the one
                ' above each construct their own copy for reading the schema.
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
                ' Must match this class name, because the schema identifies the table type by it.
                attribute2.FixedValue = "spRollTBDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is the whole data set's, identical to the one the first table's
                ' GetTypedTableSchema adds, so whichever table runs second finds a byte-identical
                ' match and adds nothing.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Skip the comparison and add directly when no schema with this namespace is
                ' present yet.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each Write keeps a longer earlier candidate
                            ' from leaving trailing bytes that would upset the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty; all the work is the two ReadByte calls,
                                ' which advance both streams together.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' The Finally block still closes both streams on this early
                                    ' return.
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
                ' Added only when no byte-identical schema was found above.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UpdateRatingStageFrmBPAMStaticDataTable
            Inherits TypedTableBase(Of sp_UpdateRatingStageFrmBPAMStaticRow)
            
            ''' <summary>
            ''' Same construction steps as the constructor of spRollTBDataTable, with this table's
            ''' own name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Same setup order as the trial-balance table: the name is set first, then
                ' initialization inside BeginInit and EndInit.
                MyBase.New
                ' The name is set before BeginInit so that it is already in place when InitClass
                ' runs.
                Me.TableName = "sp_UpdateRatingStageFrmBPAMStatic"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' As with spRollTBDataTable, table.DataSet must not be Nothing, and settings equal to
            ''' the data set's are left inherited rather than copied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' Copied unconditionally, whatever the data set's own value is.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' Rebinds column fields after the base class restores the deserialized state.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Returns 0 for an empty table.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateRatingStageFrmBPAMStaticRow
                Get
                    ' Throws for an index outside the Rows range. The cast fails if a row of
                    ' another type is stored.
                    Return CType(Me.Rows(index),sp_UpdateRatingStageFrmBPAMStaticRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declared with the typed handler for this table's rows, so subscribers receive
            ''' sp_UpdateRatingStageFrmBPAMStaticRow values rather than plain DataRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowChanging As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            ''' <summary>
            ''' The after-change counterpart to the Changing event above, with the same handler
            ''' type.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowChanged As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
