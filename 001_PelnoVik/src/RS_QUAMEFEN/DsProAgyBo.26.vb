' Defines two typed DataTable classes nested in the DsProAgyBo DataSet. Each one creates rows of
' its own row class and re-raises the base table's row events as typed events. Each one also gives
' the XML serializer a schema hook. spArchiveAgentAccountHstDataTable holds a single read-only
' integer column, RecCount, and keeps a cached reference to it in a field. The constructors, Clone
' and deserialization set that field through either InitClass or InitVars. GetTypedTableSchema
' describes each table as a wrapper around the DataSet's own schema, and it adds that schema to
' the caller's schema set only when a byte-identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_QUAMEFEN

    Partial Public Class DsProAgyBo
        Inherits DataSet

        Partial Public Class sp_GetAgentListing_OverrideHistoryDataTable
            Inherits Data.TypedTableBase(Of sp_GetAgentListing_OverrideHistoryRow)

            ''' <summary>
            ''' DataTable.NewRow calls this factory, so every row made through the table is a
            ''' sp_GetAgentListing_OverrideHistoryRow and the casts in this class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetAgentListing_OverrideHistoryRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base table which row class it holds, so arrays and other type-dependent
            ''' operations use the typed row class rather than plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetAgentListing_OverrideHistoryRow)
            End Function

            ''' <summary>
            ''' The base call runs first, so handlers on the untyped RowChanged event fire before
            ''' the typed event and still run when the typed event has no subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing while no handler is attached,
                ' so the cast and the event-args allocation happen only when someone listens.
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowChanged(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row, sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before a change is committed. An exception thrown by a handler of the base or
            ''' the typed event propagates to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowChanging(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row, sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' The typed event carries e.Row cast to the typed row, so handlers can read typed
            ''' properties. The row's deleted state may limit which values are readable at this
            ''' point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowDeleted(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row, sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires before the row is marked deleted, and follows the same base-then-typed order
            ''' as the other row events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetAgentListing_OverrideHistoryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetAgentListing_OverrideHistoryRowDeleting(Me, New sp_GetAgentListing_OverrideHistoryRowChangeEvent(CType(e.Row, sp_GetAgentListing_OverrideHistoryRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so an adapter update has no deleted row to act on afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Removesp_GetAgentListing_OverrideHistoryRow(ByVal row As sp_GetAgentListing_OverrideHistoryRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' The XML serializer finds this method through an XmlSchemaProviderAttribute naming
            ''' it. It returns the complex type for the table and makes sure the DataSet schema is
            ''' in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first particle admits any number of XML Schema elements (0 to unbounded),
                ' which is where the inline schema of a serialized table goes; Lax validates them
                ' only when a definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle requires exactly one element from the diffgram namespace,
                ' the form in which DataSet row data is written.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a reader can match the XML to this
                ' DataSet's namespace and to the exact table class name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetAgentListing_OverrideHistoryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A fresh DsProAgyBo instance supplies the schema, so the result does not depend
                ' on any particular populated DataSet.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When no schema for this target namespace is in xs yet, the comparison is skipped
                ' and the schema is simply added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Each schema already registered under the same target namespace is
                        ' serialized and compared with this DataSet's serialized schema.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused across iterations, so it is truncated before each
                            ' write; otherwise bytes from an earlier schema would remain and spoil
                            ' the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length cannot match, so the byte-by-byte walk
                            ' runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Both streams are rewound and then read in step, and the loop
                                ' stops at the first pair of unequal bytes or when s1 reaches its
                                ' end.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' When the walk has reached the end of s1, the schema counts as
                                ' already present, and the type is returned without adding a
                                ' duplicate to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' Runs on the early return as well as on normal exit, so both memory
                        ' streams are closed whichever path is taken.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or when no registered schema
                ' matched; the DataSet schema is then added so the returned type's context
                ' resolves.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class spArchiveAgentAccountHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of spArchiveAgentAccountHstRow)

            ''' <summary>
            ''' Cached reference to the RecCount column. InitClass sets it for a newly built table
            ''' and InitVars sets it for a deserialized or cloned one, and RecCountColumn returns
            ''' it.
            ''' </summary>
            Private columnRecCount As Global.System.Data.DataColumn

            ''' <summary>
            ''' Builds a standalone table with its RecCount column already defined.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "spArchiveAgentAccountHst"
                ' InitClass runs between BeginInit and EndInit, so the column set-up is applied as
                ' one initialization.
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Copies settings from an existing table but creates no columns and leaves
            ''' columnRecCount at Nothing. table.DataSet must not be Nothing, since each comparison
            ''' dereferences it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                ' Copied only when it differs from the DataSet's value, so settings that match
                ' keep following the DataSet. The same pattern is used for Locale and Namespace
                ' below.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two CultureInfo objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then re-binds columnRecCount to the restored column by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RecCountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecCount
                End Get
            End Property

            ''' <summary>
            ''' Hidden from property grids. It is the same as Rows.Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' An index outside 0 to Count-1 throws from the Rows collection. The cast holds
            ''' because NewRowFromBuilder creates every row as the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spArchiveAgentAccountHstRow
                Get
                    Return CType(Me.Rows(index), spArchiveAgentAccountHstRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed counterparts of the base row events, raised only from the OnRow overrides
            ''' below and only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spArchiveAgentAccountHstRowChanging As spArchiveAgentAccountHstRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spArchiveAgentAccountHstRowChanged As spArchiveAgentAccountHstRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spArchiveAgentAccountHstRowDeleting As spArchiveAgentAccountHstRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spArchiveAgentAccountHstRowDeleted As spArchiveAgentAccountHstRowChangeEventHandler

            ''' <summary>
            ''' The row should come from NewspArchiveAgentAccountHstRow on this table; Rows.Add
            ''' rejects a row that already belongs to another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddspArchiveAgentAccountHstRow(ByVal row As spArchiveAgentAccountHstRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Creates, fills and adds a row in one call, for example
            ''' AddspArchiveAgentAccountHstRow(5) returns an added row whose RecCount is 5.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddspArchiveAgentAccountHstRow(ByVal RecCount As Integer) As spArchiveAgentAccountHstRow
                Dim rowspArchiveAgentAccountHstRow As spArchiveAgentAccountHstRow = CType(Me.NewRow, spArchiveAgentAccountHstRow)
                ' ItemArray values are matched to columns by position, and this table has only
                ' RecCount at position 0.
                Dim columnValuesArray() As Object = New Object() {RecCount}
                rowspArchiveAgentAccountHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspArchiveAgentAccountHstRow)
                Return rowspArchiveAgentAccountHstRow
            End Function

            ''' <summary>
            ''' Clone copies the table structure without its rows, using CreateInstance to get a
            ''' typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spArchiveAgentAccountHstDataTable = CType(MyBase.Clone, spArchiveAgentAccountHstDataTable)
                ' Re-points columnRecCount at the RecCount column the clone actually holds.
                cln.InitVars()
                Return cln
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spArchiveAgentAccountHstDataTable()
            End Function

            ''' <summary>
            ''' Binds the field by column name. If no column is named RecCount, the field becomes
            ''' Nothing and RecCountColumn returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                Me.columnRecCount = MyBase.Columns("RecCount")
            End Sub

            ''' <summary>
            ''' Called only from the public constructor. It defines the column that the
            ''' serialization constructor and Clone expect to find by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                ' The Integer column has no expression. MappingType.Element writes it as a child
                ' element in XML rather than an attribute.
                Me.columnRecCount = New Global.System.Data.DataColumn("RecCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecCount)
                ' A read-only column accepts a value while the row is detached, which is how the
                ' value-taking Add overload fills it. Changing the value after the row has been
                ' added throws.
                Me.columnRecCount.ReadOnly = True
            End Sub

            ''' <summary>
            ''' The row is detached until it is passed to AddspArchiveAgentAccountHstRow, so
            ''' RecCount can still be set on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewspArchiveAgentAccountHstRow() As spArchiveAgentAccountHstRow
                Return CType(Me.NewRow, spArchiveAgentAccountHstRow)
            End Function

            ''' <summary>
            ''' Same role as in the other table: NewRow builds every row as
            ''' spArchiveAgentAccountHstRow, so the typed casts in this class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spArchiveAgentAccountHstRow(builder)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spArchiveAgentAccountHstRow)
            End Function

            ''' <summary>
            ''' Base handlers fire first; the typed event is raised only when it has subscribers,
            ''' with the row cast to the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spArchiveAgentAccountHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowChanged(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row, spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spArchiveAgentAccountHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowChanging(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row, spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spArchiveAgentAccountHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowDeleted(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row, spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires before the row is marked deleted, in the same order as the other row events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spArchiveAgentAccountHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spArchiveAgentAccountHstRowDeleting(Me, New spArchiveAgentAccountHstRowChangeEvent(CType(e.Row, spArchiveAgentAccountHstRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Removes the row from the collection outright, so no Deleted state remains for a
            ''' later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemovespArchiveAgentAccountHstRow(ByVal row As spArchiveAgentAccountHstRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Works like the other table's GetTypedTableSchema. Only the tableTypeName fixed value
            ''' differs, so both tables share the one DataSet schema in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
                ' The namespace attribute comes from a new DsProAgyBo, so it reflects the
                ' DataSet's declared namespace rather than a runtime change.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spArchiveAgentAccountHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is serialized and compared below, so an identical copy already
                ' registered by the other table's call is reused rather than added twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal serialized length go on to the byte-by-byte
                            ' walk; a match returns early without touching xs.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' The DataSet schema is added here only when no registered schema for its
                ' namespace matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

    End Class

End Namespace
