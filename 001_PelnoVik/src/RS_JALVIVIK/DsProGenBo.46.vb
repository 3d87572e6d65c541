' Defines two strongly typed DataTables nested in the DsProGenBo DataSet, each holding one
' read-only string column named TestMessage, with typed helpers to create, add and remove rows and
' typed row events. The base DataTable.NewRow calls back into NewRowFromBuilder, so every row a
' table makes is its own row type, and the CType casts in the helpers depend on that. The column
' field is set by InitClass when a table is built fresh and by InitVars when it is cloned or
' deserialized, so both must use the same column name. Row notifications run the base handler
' first and then re-raise a typed event. GetTypedTableSchema supplies the XML schema used for
' serialization and adds the DataSet's schema to a schema set only if an identical one is not
' already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodLCDCheckBNDDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodLCDCheckBNDRow)
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised from the OnRow overrides
            ''' below with the row already cast to sp_EodLCDCheckBNDRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowDeleting As sp_EodLCDCheckBNDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodLCDCheckBNDRowDeleted As sp_EodLCDCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, normally from Newsp_EodLCDCheckBNDRow; Rows.Add rejects
            ''' a row that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call and returns it, so the caller never
            ''' touches the row while it is detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodLCDCheckBNDRow(ByVal TestMessage As String) As sp_EodLCDCheckBNDRow
                ' NewRow goes through NewRowFromBuilder below, which is why this cast to the typed
                ' row cannot fail.
                Dim rowsp_EodLCDCheckBNDRow As sp_EodLCDCheckBNDRow = CType(Me.NewRow,sp_EodLCDCheckBNDRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                ' The single array element maps by position to TestMessage, the table's only
                ' column; a value longer than MaxLength is rejected when it is assigned.
                rowsp_EodLCDCheckBNDRow.ItemArray = columnValuesArray
                ' Filling the row before adding it matters because TestMessage is read-only, and
                ' attached rows refuse edits to read-only columns.
                Me.Rows.Add(rowsp_EodLCDCheckBNDRow)
                Return rowsp_EodLCDCheckBNDRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into a new instance obtained from CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_EodLCDCheckBNDDataTable = CType(MyBase.Clone,sp_EodLCDCheckBNDDataTable)
                ' Rebinds columnTestMessage to the column held by the copy, so TestMessageColumn
                ' on the clone does not point at this table's column.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base methods such as Clone produce this typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_EodLCDCheckBNDDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up the existing column by name instead of creating it; used after Clone and
            ''' deserialization, where the columns already exist but the field does not yet point at
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a fresh table; only called between BeginInit and EndInit in
            ''' the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTestMessage = New Global.System.Data.DataColumn("TestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                ' Read-only means the value can be set while the row is being created but not
                ' edited afterwards on an attached row.
                Me.columnTestMessage.ReadOnly = true
                ' String values longer than this many characters are rejected by the column.
                Me.columnTestMessage.MaxLength = 52
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row; it is not in Rows until passed to
            ''' Addsp_EodLCDCheckBNDRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodLCDCheckBNDRow() As sp_EodLCDCheckBNDRow
                Return CType(Me.NewRow,sp_EodLCDCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow for every new row, which makes the table's rows typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EodLCDCheckBNDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, for example when it builds arrays of
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EodLCDCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first so the standard RowChanged event fires before the typed
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Raising only when a handler is attached avoids building a change-event object
                ' nobody reads.
                If (Not (Me.sp_EodLCDCheckBNDRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowChanged(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed; the base handler runs first, then the typed
            ''' event with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodLCDCheckBNDRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowChanging(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row is deleted; the cast still works because the typed row object
            ''' remains, only its state changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodLCDCheckBNDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowDeleted(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's values are still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodLCDCheckBNDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodLCDCheckBNDRowDeleting(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and detaches it at once, unlike calling Delete on the
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence allowing any number of XML
            ''' Schema elements followed by one required diffgram element, plus fixed attributes
            ''' naming the DataSet namespace and this table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The diffgram element carries the row data and change state, so it is required
                ' (MinOccurs 1) and left at the default maximum of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader identify which DataSet namespace and which
                ' typed table the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodLCDCheckBNDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' From here the method decides whether the DataSet schema must be added to xs or
                ' is already present.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A set can hold several schemas for one target namespace, so a namespace match
                ' alone is not enough; each candidate is compared byte by byte.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes this DataSet's schema once into s1, which serves as the
                        ' reference for every comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate schema, so it is emptied before
                            ' every write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop runs only
                            ' on equal lengths; e.g. 840 and 836 bytes skip straight to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' differing pair or when s1 is used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs and the type is returned without adding
                                ' a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed even when returning early from inside the loop
                        ' or when a write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists or none matched, so the DataSet
                ' schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodPYTMCheckBNDDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodPYTMCheckBNDRow)
            
            ''' <summary>
            ''' Holds the TestMessage column for fast typed access; set by InitClass or InitVars.
            ''' </summary>
            Private columnTestMessage As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a fresh table; BeginInit and EndInit bracket the column setup so the table is
            ''' initialized as one unit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodPYTMCheckBND"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, leaving columns and rows alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' These properties are copied only where the source table overrides its DataSet's
                ' value, so otherwise the table keeps following the DataSet; the source table must
                ' belong to a DataSet for these checks.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level default and are always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Rebuilds the table from serialized data; the base constructor restores the columns
            ''' but InitClass is not run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Without this call columnTestMessage would stay Nothing after deserialization,
                ' and TestMessageColumn would return Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives code a direct column reference, e.g. for building expressions or looking up
            ''' values by column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestMessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Number of rows, including rows marked deleted but not yet accepted; hidden from
            ''' designers' property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows; an index outside 0 to Count minus 1 throws from the Rows
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPYTMCheckBNDRow
                Get
                    Return CType(Me.Rows(index),sp_EodPYTMCheckBNDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for this table, raised by the OnRow overrides with the row cast to
            ''' sp_EodPYTMCheckBNDRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowChanging As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowChanged As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowDeleting As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPYTMCheckBNDRowDeleted As sp_EodPYTMCheckBNDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created by Newsp_EodPYTMCheckBNDRow or taken from another table after it
            ''' was removed there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPYTMCheckBNDRow(ByVal row As sp_EodPYTMCheckBNDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Same pattern as the other table: create the typed row, fill TestMessage while it is
            ''' detached, add it, return it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPYTMCheckBNDRow(ByVal TestMessage As String) As sp_EodPYTMCheckBNDRow
                Dim rowsp_EodPYTMCheckBNDRow As sp_EodPYTMCheckBNDRow = CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                ' The one-element array fills TestMessage, the only column, before the row is
                ' added and the column becomes read-only for it.
                rowsp_EodPYTMCheckBNDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPYTMCheckBNDRow)
                Return rowsp_EodPYTMCheckBNDRow
            End Function
            
            ''' <summary>
            ''' After the base copy, InitVars points the clone's field at its own TestMessage
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_EodPYTMCheckBNDDataTable = CType(MyBase.Clone,sp_EodPYTMCheckBNDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes base operations that create new tables return this typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_EodPYTMCheckBNDDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the field by column name; the name here must match the one used in
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            ''' <summary>
            ''' Creates the single column; values longer than 47 characters are rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTestMessage = New Global.System.Data.DataColumn("TestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                ' Read-only, like the other table's column, so rows get their value at creation
                ' time.
                Me.columnTestMessage.ReadOnly = true
                Me.columnTestMessage.MaxLength = 47
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that is not yet counted in Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPYTMCheckBNDRow() As sp_EodPYTMCheckBNDRow
                Return CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' Base NewRow calls this, so every row of this table is a sp_EodPYTMCheckBNDRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EodPYTMCheckBNDRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EodPYTMCheckBNDRow)
            End Function
            
            ''' <summary>
            ''' Runs the base RowChanged handling first, then the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Skips building the typed event object when no handler is attached.
                If (Not (Me.sp_EodPYTMCheckBNDRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPYTMCheckBNDRowChanged(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
