' Defines typed tables inside the DsProGenBo DataSet, each built on TypedTableBase, for the result
' sets of several database calls. Each table turns DataTable's row-change notifications into typed
' events. It offers typed helpers to create, add, remove and index rows. It also supplies an XML
' schema provider that adds the DataSet's schema to an XmlSchemaSet unless a byte-identical copy
' is already there. Constructors set up the table between BeginInit and EndInit, while Clone and
' the serialization constructor call InitVars after the base class has rebuilt the table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter

    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)

            ''' <summary>
            ''' The base call runs first, so the DataTable's own RowDeleted handlers and bookkeeping
            ''' finish before the typed event fires. The check reads the event's hidden backing
            ''' field, and Nothing there means no handler is attached. The cast of e.Row only
            ''' succeeds because NewRowFromBuilder makes every row of this table the typed row
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEvent(CType(e.Row, pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Same order as OnRowDeleted: base notification first, then the typed Deleting event
            ''' only when a handler is attached. Handlers see the row before the deletion takes
            ''' effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEvent(CType(e.Row, pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection instead of only marking it Deleted,
            ''' so no deleted original version is kept for a later update. The Deleting and Deleted
            ''' events still fire through the overrides above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' XmlSerializer calls this method because the XmlSchemaProviderAttribute on the table
            ''' class names it. It returns a complex type whose content is any number of XSD
            ''' elements followed by one required diffgram element. Two fixed attributes record the
            ''' DataSet namespace and this table's type name. As a side effect, it makes sure the
            ''' DataSet's full schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created only to read its namespace and its serializable schema.
                ' No rows from it are used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear
                ' zero or any number of times.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once, and MaxOccurs keeps its default
                ' of one, so exactly one diffgram block is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole DataSet, not just this table, is what gets compared and,
                ' if needed, added to xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for the same target namespace, each one is
                ' serialized and compared with dsSchema byte for byte. A match returns early so
                ' the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so its buffer can be reused for each
                            ' candidate schema, instead of a new stream per loop pass.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop runs only
                            ' when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Both streams advance one byte per pass. The loop stops when s1
                                ' is used up or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 is taken as a match. The type is returned
                                ' and dsSchema is not added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for the namespace or none of them compared
                ' equal. dsSchema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(), System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Public Class sp_UpdateAccTypeDataTable
            Inherits TypedTableBase(Of sp_UpdateAccTypeRow)

            ''' <summary>
            ''' Sets the table name and then runs InitClass between BeginInit and EndInit. InitClass
            ''' is empty here, so the table is created with no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New()
                MyBase.New()
                Me.TableName = "sp_UpdateAccType"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Copies settings from an untyped table. Case sensitivity, locale and namespace are
            ''' copied only when they differ from the owning DataSet, so values the table merely
            ''' inherits stay inherited. table.DataSet must not be Nothing, because all three
            ''' comparisons read it. Locales are compared by their ToString names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New()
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
            ''' The base constructor restores the table from serialized data, and InitVars then runs
            ''' on the restored table. InitVars is empty in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Browsable(False) keeps Count out of designer property grids. The value is the live
            ''' row count, including rows marked Deleted but not yet removed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Casts the row at index to the typed row class. An index outside 0 to Count-1 throws
            ''' from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_UpdateAccTypeRow
                Get
                    Return CType(Me.Rows(index), sp_UpdateAccTypeRow)
                End Get
            End Property

            ''' <summary>
            ''' VB creates a backing field, sp_UpdateAccTypeRowChangingEvent, for each event. The
            ''' On... overrides test that field to skip work when nobody subscribes.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event sp_UpdateAccTypeRowChanging As sp_UpdateAccTypeRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event sp_UpdateAccTypeRowChanged As sp_UpdateAccTypeRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event sp_UpdateAccTypeRowDeleting As sp_UpdateAccTypeRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Event sp_UpdateAccTypeRowDeleted As sp_UpdateAccTypeRowChangeEventHandler

            ''' <summary>
            ''' The row passed in should come from Newsp_UpdateAccTypeRow on this table. Adding a
            ''' row that belongs to another table throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Sub Addsp_UpdateAccTypeRow(ByVal row As sp_UpdateAccTypeRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Creates, fills and adds a row in one step. The value array is empty because the
            ''' table has no columns, so the new row is added with no values set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Function Addsp_UpdateAccTypeRow() As sp_UpdateAccTypeRow
                Dim rowsp_UpdateAccTypeRow As sp_UpdateAccTypeRow = CType(Me.NewRow, sp_UpdateAccTypeRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowsp_UpdateAccTypeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UpdateAccTypeRow)
                Return rowsp_UpdateAccTypeRow
            End Function

            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, so the cast to this type
            ''' holds. InitVars then runs on the copy, as it does after deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_UpdateAccTypeDataTable = CType(MyBase.Clone, sp_UpdateAccTypeDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' DataTable calls this when it needs a new empty instance, for example from Clone.
            ''' Returning the typed class keeps copies typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_UpdateAccTypeDataTable()
            End Function

            ''' <summary>
            ''' Empty because this table declares no column fields to bind. Clone and the
            ''' serialization constructor still call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub InitVars()
            End Sub

            ''' <summary>
            ''' Adds no columns, which matches the empty value array used by Addsp_UpdateAccTypeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Private Sub InitClass()
            End Sub

            ''' <summary>
            ''' The new row is detached: it takes the table's schema but is not in Rows until passed
            ''' to Addsp_UpdateAccTypeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Function Newsp_UpdateAccTypeRow() As sp_UpdateAccTypeRow
                Return CType(Me.NewRow, sp_UpdateAccTypeRow)
            End Function

            ''' <summary>
            ''' NewRow calls this, so every row of the table is an sp_UpdateAccTypeRow. Item and the
            ''' event overrides rely on that for their casts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_UpdateAccTypeRow(builder)
            End Function

            ''' <summary>
            ''' Tells DataTable which row class it creates, matching NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_UpdateAccTypeRow)
            End Function

            ''' <summary>
            ''' Raises the typed Changed event after the base notification, and only when a handler
            ''' is attached. e.Action tells handlers whether the row was added, changed, committed
            ''' or rolled back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_UpdateAccTypeRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateAccTypeRowChanged(Me, New sp_UpdateAccTypeRowChangeEvent(CType(e.Row, sp_UpdateAccTypeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Fires before a change is applied, after the base notification. The typed event
            ''' carries the same row and action as the untyped one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UpdateAccTypeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateAccTypeRowChanging(Me, New sp_UpdateAccTypeRowChangeEvent(CType(e.Row, sp_UpdateAccTypeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised only when someone subscribes to
            ''' sp_UpdateAccTypeRowDeleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UpdateAccTypeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateAccTypeRowDeleted(Me, New sp_UpdateAccTypeRowChangeEvent(CType(e.Row, sp_UpdateAccTypeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised before the row is marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UpdateAccTypeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateAccTypeRowDeleting(Me, New sp_UpdateAccTypeRowChangeEvent(CType(e.Row, sp_UpdateAccTypeRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Removing through Rows.Remove drops the row from the collection rather than leaving a
            ''' Deleted row behind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub Removesp_UpdateAccTypeRow(ByVal row As sp_UpdateAccTypeRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Same schema provider logic as the other table. Only the fixed tableTypeName
            ''' attribute differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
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
                ' The fixed type name must match this class's name, so the schema consumer can map
                ' the element back to sp_UpdateAccTypeDataTable.
                attribute2.FixedValue = "sp_UpdateAccTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the namespace is already present, the serialized bytes decide whether
                ' dsSchema is new. Otherwise it is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas registered under the DataSet's own target namespace are
                        ' candidates for the byte comparison.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' A loop that read all of s1 counts as identical, and the existing
                                ' schema is kept.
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
                ' Adds the DataSet schema once for the namespace, so later calls for other tables
                ' of the same DataSet find it and return early.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(), System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Partial Public Class sp_EodPriceCheckDLNDataTable
            Inherits TypedTableBase(Of sp_EodPriceCheckDLNRow)

            ''' <summary>
            ''' Sets the table name before InitClass runs between BeginInit and EndInit, so the
            ''' table is fully built before EndInit completes initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New()
                MyBase.New()
                Me.TableName = "sp_EodPriceCheckDLN"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Same copying rules as the other table's Friend constructor: settings are copied only
            ''' where they differ from the owning DataSet, and Prefix and MinimumCapacity are copied
            ''' unconditionally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub New(ByVal table As DataTable)
                MyBase.New()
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
            ''' The base constructor restores schema and rows, and InitVars then runs on the
            ''' restored table before it is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Returns the field columnqStockCode as it stands, with no lookup by name. The value
            ''' is whatever the field last held, so it depends on InitVars having run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property

            ''' <summary>
            ''' Like the other column properties, this returns a cached DataColumn field. Code can
            ''' use it in expressions or row indexing instead of the column name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property BNDSourceColumn() As DataColumn
                Get
                    Return Me.columnBNDSource
                End Get
            End Property

            ''' <summary>
            ''' Returns the cached columnPassFlag field without looking the column up again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property

            ''' <summary>
            ''' Returns the cached columnMessage field directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property MessageColumn() As DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property

            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted that have not been accepted
            ''' yet. Browsable(False) hides it from designers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property





        End Class

    End Class

End Namespace
