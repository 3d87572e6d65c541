' Nested typed table classes for the DsProGenBo DataSet: `spRollTBDataTable` is complete here,
' while the other two classes add members to partial definitions. Construction sets the table name
' and runs `InitClass` between `BeginInit` and `EndInit`. Rows are made through `NewRow`, which
' routes to `NewRowFromBuilder` so that every row is the typed row class, and the base row-event
' overrides re-raise each event as a typed event. Each `GetTypedTableSchema` builds an XML schema
' type for its table and registers the DataSet's own schema in the caller's schema set unless that
' set already holds a matching copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class _RadarAuditTrnDataTable
            Inherits TypedTableBase(Of _RadarAuditTrnRow)
            
            ''' <summary>
            ''' Builds the schema type for this table as an open sequence of XML Schema content
            ''' followed by a diffgram, tagged with the DataSet namespace and this table's type
            ''' name, and makes sure the DataSet schema ends up in `xs`.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is made only to read its `Namespace` and serializable
                ' schema; no rows or tables of it are used afterwards.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs `Decimal.MaxValue` lets any number of XML Schema
                ' elements appear, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs requires one diffgram element after the
                ' schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the DataSet namespace ties this table type to
                ' the DataSet it belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed type name identifies which typed table class the serialized content is
                ' meant for.
                attribute2.FixedValue = "_RadarAuditTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is needed only when the set already holds schemas under the
                ' same target namespace; otherwise control falls straight through to the `Add`
                ' below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into `s1`, and each candidate
                        ' schema is serialized into `s2` in turn so the two can be compared as
                        ' bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating `s2` first keeps bytes from the previous candidate out of
                            ' this candidate's length and content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only equal-length serializations are compared byte by byte. For
                            ' example, a 1200-byte `s1` against a 1180-byte candidate skips
                            ' straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop ends when `s1`
                                ' is exhausted or a pair of bytes differs, and the position check
                                ' below decides the outcome.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The candidate is taken as already present, so the type is
                                ' returned without adding the DataSet schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The `Finally` block closes both memory streams on every exit, including
                        ' the early `Return` inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema shared the target namespace or no candidate
                ' matched. The DataSet schema is then added so that the type's namespace can be
                ' resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spRollTBDataTable
            Inherits TypedTableBase(Of spRollTBRow)
            
            ''' <summary>
            ''' Names the table and runs `InitClass` inside `BeginInit`/`EndInit`, so setup happens
            ''' as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spRollTB"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table, but not its columns or rows.
            ''' `CaseSensitive`, `Locale` and `Namespace` are set only where the source differs from
            ''' its DataSet, so otherwise they stay inherited from whichever DataSet this table
            ''' joins. The source table must belong to a DataSet, because `table.DataSet` is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their `ToString` text, so two culture objects with the
                ' same name count as equal.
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
            ''' Serialization constructor: the base restores the table's state, then `InitVars`
            ''' runs, as `Clone` also does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count As Integer
                Get
                    ' The count is read live from `Rows`, so it includes rows marked deleted but
                    ' not yet removed.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollTBRow
                Get
                    ' The cast holds because every row of this table is built by
                    ' `NewRowFromBuilder`. An index outside `0..Count-1` fails in `Rows`.
                    Return CType(Me.Rows(index),spRollTBRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events carry the row already cast to `spRollTBRow`; they are raised
            ''' from the `On...` overrides below.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowChanging As spRollTBRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowChanged As spRollTBRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowDeleting As spRollTBRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRollTBRowDeleted As spRollTBRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspRollTBRow(ByVal row As spRollTBRow)
                ' Adds a row that already exists. `DataRowCollection.Add` rejects a row that
                ' belongs to another table or is already in this one.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspRollTBRow() As spRollTBRow
                ' The row comes from `NewRow`, so it already has this table's schema before it is
                ' added.
                Dim rowspRollTBRow As spRollTBRow = CType(Me.NewRow,spRollTBRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' A zero-length item array sets no column values, which fits `InitClass` defining
                ' no columns for this table.
                rowspRollTBRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspRollTBRow)
                Return rowspRollTBRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base `Clone` obtains the new instance through `CreateInstance`, so the cast
                ' to this class holds. `InitVars` then runs on the copy.
                Dim cln As spRollTBDataTable = CType(MyBase.Clone,spRollTBDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by `DataTable` when it needs a new table of the same type, as in `Clone`,
                ' so copies keep the typed class.
                Return New spRollTBDataTable()
            End Function
            
            ''' <summary>
            ''' Has no body because this table defines no column fields to bind; callers still
            ''' invoke it after cloning and deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty: no columns, keys or constraints are added, so rows of this table carry no
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspRollTBRow() As spRollTBRow
                ' Typed form of `NewRow`. The row is detached until it is passed to
                ' `AddspRollTBRow` or `Rows.Add`.
                Return CType(Me.NewRow,spRollTBRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the base class creates passes through here, which is what makes the
                ' casts in the indexer and event overrides valid.
                Return New spRollTBRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base `DataTable`, which uses it when building
                ' arrays of rows.
                Return GetType(spRollTBRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so untyped `RowChanged` listeners are served. The
                ' typed event is built only when `spRollTBRowChangedEvent`, the event's backing
                ' delegate, has handlers.
                MyBase.OnRowChanged(e)
                If (Not (Me.spRollTBRowChangedEvent) Is Nothing) Then
                    RaiseEvent spRollTBRowChanged(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The same pattern for changing: the base event runs first, and the typed event is
                ' raised only when a handler is attached.
                MyBase.OnRowChanging(e)
                If (Not (Me.spRollTBRowChangingEvent) Is Nothing) Then
                    RaiseEvent spRollTBRowChanging(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The same pattern after a deletion; `e.Action` is passed on unchanged to the
                ' typed event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spRollTBRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spRollTBRowDeleted(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The same pattern before a deletion, so typed handlers see the row while it is
                ' still being deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spRollTBRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spRollTBRowDeleting(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespRollTBRow(ByVal row As spRollTBRow)
                ' `Rows.Remove` takes the row out of the collection at once, unlike `Delete`,
                ' which only marks it and leaves the removal for `AcceptChanges`.
                Me.Rows.Remove(row)
            End Sub
            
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
                ' Names this class so that readers of the schema can map the content back to
                ' `spRollTBDataTable`.
                attribute2.FixedValue = "spRollTBDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Compares serialized bytes against every schema already in the set for this
                ' target namespace before adding the DataSet schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A match returns the type and leaves `xs` unchanged.
                                If (s1.Position = s1.Length) Then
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
                ' No matching copy was found, so the DataSet schema is registered.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UpdateRatingStageFrmBPAMStaticDataTable
            Inherits TypedTableBase(Of sp_UpdateRatingStageFrmBPAMStaticRow)
            
            ''' <summary>
            ''' Table name set first, then initialization wrapped in `BeginInit`/`EndInit`, as in
            ''' the previous table class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UpdateRatingStageFrmBPAMStatic"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copying rule as the other table's copy constructor: the three inheritable
            ''' settings are taken only where the source overrides its DataSet, and `Prefix` and
            ''' `MinimumCapacity` are always taken.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name text rather than by object identity.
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
            ''' Deserialization path: the base restores the columns and rows, and `InitVars` then
            ''' runs for this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count As Integer
                Get
                    ' Reads `Rows.Count` directly, so the value reflects the collection at the
                    ' moment of the call.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateRatingStageFrmBPAMStaticRow
                Get
                    ' The cast relies on rows being created as the typed row class. Indexes
                    ' outside the range fail in `Rows` before the cast.
                    Return CType(Me.Rows(index),sp_UpdateRatingStageFrmBPAMStaticRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed changing and changed events with this table's own handler type, so handlers
            ''' receive the typed row rather than a plain `DataRow`.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowChanging As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UpdateRatingStageFrmBPAMStaticRowChanged As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
