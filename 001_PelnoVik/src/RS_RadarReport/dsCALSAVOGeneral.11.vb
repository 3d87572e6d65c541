' Holds part of a strongly typed DataSet, dsCALSAVOGeneral, with two nested typed tables:
' aaDORDAVIOSqlEnqCalsavoDataTable, whose rows carry a string key qEnqScriptID, text fields, a
' date, a byte-array layout and an optional parameter string, and _RptMailListDataTable with four
' columns. Each table caches its DataColumn objects in fields so the typed properties and rows
' skip name lookups. InitClass builds those columns for a new table, and InitVars rebinds the
' fields by name after deserialization or cloning. The first table also wraps DataTable row events
' in typed events, finds rows by primary key, and supplies an XML schema for serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOSqlEnqCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOSqlEnqCalsavoRow)
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table into this typed one. Case
            ''' sensitivity, locale and namespace are copied only when they differ from the owning
            ''' DataSet's, so a table that matches its DataSet keeps inheriting those values from
            ''' it. The source table must belong to a DataSet, because the comparisons read
            ''' table.DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, so two distinct
                ' CultureInfo objects for the same culture count as equal and are not copied.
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
            ''' The base constructor restores columns and rows from the serialized stream without
            ''' running InitClass, so InitVars must bind the cached column fields to the restored
            ''' columns or every typed column property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEnqScriptIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEnqScriptID
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EnqSelectColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEnqSelect
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EnqConditionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEnqCondition
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PivotGridLayoutColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPivotGridLayout
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StoreProcParamsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStoreProcParams
                End Get
            End Property

            ''' <summary>
            ''' Reads Rows.Count, which still counts rows marked Deleted until AcceptChanges removes
            ''' them.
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
            ''' Casts the untyped row to the typed row. An index outside 0 to Count - 1 throws from
            ''' Rows(index).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSqlEnqCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSqlEnqCalsavoRow)
                End Get
            End Property





            ''' <summary>
            ''' Adds a row that was created by this table, for example with
            ''' NewaaDORDAVIOSqlEnqCalsavoRow. The key constraint and the non-null columns are
            ''' checked at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOSqlEnqCalsavoRow(ByVal row As aaDORDAVIOSqlEnqCalsavoRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds, fills and adds a row in one call. Because KeyInDate is a Date value, passing
            ''' Nothing gives Date.MinValue rather than a null. A second call with a qEnqScriptID
            ''' already in the table throws ConstraintException from the unique key, and a Nothing
            ''' Description throws NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOSqlEnqCalsavoRow(ByVal qEnqScriptID As String, ByVal Description As String, ByVal EnqSelect As String, ByVal EnqCondition As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal PivotGridLayout() As Byte, ByVal StoreProcParams As String) As aaDORDAVIOSqlEnqCalsavoRow
                Dim rowaaDORDAVIOSqlEnqCalsavoRow As aaDORDAVIOSqlEnqCalsavoRow = CType(Me.NewRow,aaDORDAVIOSqlEnqCalsavoRow)
                ' Values are placed by position, so the array order must match the column order
                ' that InitClass sets up.
                Dim columnValuesArray() As Object = New Object() {qEnqScriptID, Description, EnqSelect, EnqCondition, KeyInDate, KeyInBy, PivotGridLayout, StoreProcParams}
                rowaaDORDAVIOSqlEnqCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOSqlEnqCalsavoRow)
                Return rowaaDORDAVIOSqlEnqCalsavoRow
            End Function

            ''' <summary>
            ''' Looks the row up through the primary key that InitClass sets on qEnqScriptID. It
            ''' returns Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEnqScriptID(ByVal qEnqScriptID As String) As aaDORDAVIOSqlEnqCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qEnqScriptID}),aaDORDAVIOSqlEnqCalsavoRow)
            End Function

            ''' <summary>
            ''' The base Clone copies the schema but not the rows. InitVars then rebinds the cached
            ''' fields by name to the columns the clone actually holds, so the copy's typed
            ''' properties read its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As aaDORDAVIOSqlEnqCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSqlEnqCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' Lets DataTable operations that make a fresh table of the same kind, such as Clone,
            ''' produce this typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New aaDORDAVIOSqlEnqCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Binds each cached field to the existing column of the same name. A name that is not
            ''' in the collection leaves its field as Nothing instead of throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEnqScriptID = MyBase.Columns("qEnqScriptID")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnEnqSelect = MyBase.Columns("EnqSelect")
                Me.columnEnqCondition = MyBase.Columns("EnqCondition")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnPivotGridLayout = MyBase.Columns("PivotGridLayout")
                Me.columnStoreProcParams = MyBase.Columns("StoreProcParams")
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order that AddaaDORDAVIOSqlEnqCalsavoRow depends on, because
                ' it fills ItemArray by position. Reordering columns here without changing that
                ' array puts values into the wrong columns.
                Me.columnqEnqScriptID = New System.Data.DataColumn("qEnqScriptID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEnqScriptID)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnEnqSelect = New System.Data.DataColumn("EnqSelect", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnqSelect)
                Me.columnEnqCondition = New System.Data.DataColumn("EnqCondition", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnqCondition)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' PivotGridLayout stores raw bytes and is the only non-text, non-date column. It
                ' is left nullable, like StoreProcParams.
                Me.columnPivotGridLayout = New System.Data.DataColumn("PivotGridLayout", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPivotGridLayout)
                Me.columnStoreProcParams = New System.Data.DataColumn("StoreProcParams", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStoreProcParams)
                ' Passing True makes this unique constraint the table's primary key, which
                ' FindByqEnqScriptID and Rows.Find rely on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEnqScriptID}, true))
                Me.columnqEnqScriptID.AllowDBNull = false
                Me.columnqEnqScriptID.Unique = true
                ' Assigning a qEnqScriptID longer than 25 characters, for example one of 26,
                ' throws when the value is set.
                Me.columnqEnqScriptID.MaxLength = 25
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnEnqSelect.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so these text columns have no practical length
                ' limit. Description is capped at 500 characters and KeyInBy at 20.
                Me.columnEnqSelect.MaxLength = 2147483647
                Me.columnEnqCondition.AllowDBNull = false
                Me.columnEnqCondition.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' StoreProcParams and PivotGridLayout keep the default AllowDBNull of True, so
                ' rows may leave them empty. The other six columns reject DBNull on add.
                Me.columnStoreProcParams.MaxLength = 2147483647
            End Sub

            ''' <summary>
            ''' Returns a detached row carrying this table's schema and defaults. It does not enter
            ''' Rows until it is passed to AddaaDORDAVIOSqlEnqCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSqlEnqCalsavoRow() As aaDORDAVIOSqlEnqCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOSqlEnqCalsavoRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row this table creates is an aaDORDAVIOSqlEnqCalsavoRow, which keeps the casts in
                ' Item and the row event handlers valid.
                Return New aaDORDAVIOSqlEnqCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base class which row type this table creates, matching NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOSqlEnqCalsavoRow)
            End Function

            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event fires before the typed
            ''' one. The typed event carries the same row, cast to the typed row, and the same
            ''' action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when something has subscribed, so no event
                ' argument is built for tables without listeners.
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowChanged(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before a change is committed, so a typed handler can still reject the change
            ''' by throwing, just as with the untyped RowChanging event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowChanging(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' By the time this fires, the row is in Deleted state, so reading its current column
            ''' values through the typed properties throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowDeleted(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before the delete takes effect, while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSqlEnqCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSqlEnqCalsavoRowDeleting(Me, New aaDORDAVIOSqlEnqCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSqlEnqCalsavoRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the table outright rather than leaving it marked
            ''' Deleted, so a later update has no deletion to send for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSqlEnqCalsavoRow(ByVal row As aaDORDAVIOSqlEnqCalsavoRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Supplies the XML schema type for this table during serialization. The type is a
            ''' sequence of wildcard elements plus two fixed attributes that name the DataSet
            ''' namespace and the table class. It adds the DataSet's full schema to xs only when no
            ''' equivalent schema is already registered for the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements, from zero up to
                ' Decimal.MaxValue, meaning unbounded, from the XML Schema namespace, which allows
                ' an inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where DataSet row data and change state appear.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A throwaway dsCALSAVOGeneral instance is created only to read its namespace and
                ' schema, so these values match what a real instance would write.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSqlEnqCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The set may already hold one or more schemas for the same target namespace. Each
                ' one is compared to this DataSet's schema to avoid registering a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' This DataSet's schema is written once to s1. Each candidate is written
                        ' into s2, which is reused, so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 keeps bytes from a longer earlier candidate from being
                            ' left behind when the next one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot match, so only candidates of
                            ' equal length get the byte-by-byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time in step and stops at the
                                ' first differing pair or at the end of s1. For example, with two
                                ' 10-byte streams that agree everywhere, the loop ends with
                                ' s1.Position at 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean the schema is already
                                ' registered, so the method returns without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new or no matching schema was found. The DataSet
                ' schema is added so the returned type's references resolve within xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _RptMailListDataTable
            Inherits System.Data.TypedTableBase(Of _RptMailListRow)
            
            ''' <summary>
            ''' Like the first table, this table caches each DataColumn in a field so typed access
            ''' skips a lookup by name. The fields are bound when the table is built or
            ''' deserialized.
            ''' </summary>
            Private columnMailGroup As System.Data.DataColumn

            Private columnvaDesc As System.Data.DataColumn

            Private columnEmail As System.Data.DataColumn

            Private columnsType As System.Data.DataColumn

            ''' <summary>
            ''' The constructor fixes the table name at _RptMailList and builds the columns between
            ''' BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_RptMailList"
                ' BeginInit defers constraint and expression checks while InitClass adds the
                ' columns. EndInit then applies them all at once.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Follows the same rules as the first table's copy constructor. Settings are copied
            ''' only where they differ from the owning DataSet, and the source table must belong to
            ''' a DataSet.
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
            ''' Restores the table from serialized data and rebinds the column fields through
            ''' InitVars, since InitClass does not run on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailGroupColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMailGroup
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnvaDesc
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As System.Data.DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnsType
                End Get
            End Property

            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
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
            ''' Casts the row at the given position to _RptMailListRow. An out-of-range index throws
            ''' from Rows(index).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _RptMailListRow
                Get
                    Return CType(Me.Rows(index),_RptMailListRow)
                End Get
            End Property

        End Class

    End Class

End Namespace
