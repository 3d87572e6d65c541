' Defines part of the typed DataSet DsProAgyBo: a six-column table keyed on qScriptID, and the
' start of a second table named sp_GenAgentAccountHist. InitClass builds the columns and
' constraints and stores each column in a field. InitVars looks the same fields up again by name
' after a clone or deserialization, and the typed column properties read those fields. Rows are
' made through NewRowFromBuilder, so every row in Rows is a typed row and the casts in Item, Find
' and the Add helpers succeed. The OnRow overrides pass DataTable notifications on as typed
' events. GetTypedTableSchema supplies the XML schema and adds the DataSet schema to a schema set
' only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgencyProcessSequenceCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgencyProcessSequenceCalsavoRow)
            
            ''' <summary>
            ''' Returns the column stored in columnKeyInBy by InitClass or InitVars. Use it to index
            ''' rows or build expressions without repeating the column name as a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored KeyInDate column. InitClass types it as Date and sets AllowDBNull
            ''' to false, so every row added to the table must carry a date here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count directly. A row marked by Delete stays in Rows, and is counted,
            ''' until AcceptChanges runs. Browsable(false) keeps this property out of designer
            ''' property grids.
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
            ''' Casts the untyped row at the given position. NewRowFromBuilder creates every row as
            ''' this type, so the cast holds. An index outside 0 to Count-1 makes Rows throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgencyProcessSequenceCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgencyProcessSequenceCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by OnRowChanging before a change is committed, and only when at least one
            ''' handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgencyProcessSequenceCalsavoRowChanging As _AgencyProcessSequenceCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgencyProcessSequenceCalsavoRowChanged As _AgencyProcessSequenceCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgencyProcessSequenceCalsavoRowDeleting As _AgencyProcessSequenceCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgencyProcessSequenceCalsavoRowDeleted As _AgencyProcessSequenceCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adding also checks the constraints from InitClass: a null in any column or a
            ''' qScriptID already in the table makes Rows.Add throw, and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgencyProcessSequenceCalsavoRow(ByVal row As _AgencyProcessSequenceCalsavoRow)
                ' The row must come from New_AgencyProcessSequenceCalsavoRow on this table. A row that
                ' already belongs to a table is rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. The parameters must follow the column
            ''' order that InitClass defines.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgencyProcessSequenceCalsavoRow(ByVal qScriptID As String, ByVal Description As String, ByVal RootScript As String, ByVal Sequence As Integer, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgencyProcessSequenceCalsavoRow
                Dim row_AgencyProcessSequenceCalsavoRow As _AgencyProcessSequenceCalsavoRow = CType(Me.NewRow,_AgencyProcessSequenceCalsavoRow)
                ' The array is assigned by position, so its order must match the column ordinals
                ' from InitClass. For example, ("Q1", "Intro", "ABC", 1, "user", Now) puts "ABC"
                ' into RootScript. A RootScript of four characters, such as "ABCD", fails at the
                ' next line because that column's MaxLength is 3.
                Dim columnValuesArray() As Object = New Object() {qScriptID, Description, RootScript, Sequence, KeyInBy, KeyInDate}
                row_AgencyProcessSequenceCalsavoRow.ItemArray = columnValuesArray
                ' Duplicate qScriptID values are rejected here by the primary-key constraint, and
                ' nothing is added.
                Me.Rows.Add(row_AgencyProcessSequenceCalsavoRow)
                Return row_AgencyProcessSequenceCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqScriptID(ByVal qScriptID As String) As _AgencyProcessSequenceCalsavoRow
                ' Looks the row up through the primary key set by Constraint1 on qScriptID. It
                ' returns Nothing when no row matches. String matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qScriptID}),_AgencyProcessSequenceCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new instance from CreateInstance, but that
                ' instance's column fields are still empty. InitVars binds them to the copied
                ' columns; without this step the column properties of the clone would return
                ' Nothing.
                Dim cln As _AgencyProcessSequenceCalsavoDataTable = CType(MyBase.Clone,_AgencyProcessSequenceCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base DataTable operations such as Clone and Copy produce this typed table
                ' instead of a plain DataTable.
                Return New _AgencyProcessSequenceCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, and the collection returns Nothing for a name it lacks.
                ' A renamed column therefore leaves its field Nothing instead of throwing.
                Me.columnqScriptID = MyBase.Columns("qScriptID")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnRootScript = MyBase.Columns("RootScript")
                Me.columnSequence = MyBase.Columns("Sequence")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the ordinals that the ItemArray in
                ' Add_AgencyProcessSequenceCalsavoRow relies on.
                Me.columnqScriptID = New Global.System.Data.DataColumn("qScriptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqScriptID)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnRootScript = New Global.System.Data.DataColumn("RootScript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRootScript)
                Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSequence)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The last argument, true, makes this constraint the table's primary key, which
                ' FindByqScriptID depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqScriptID}, true))
                Me.columnqScriptID.AllowDBNull = false
                Me.columnqScriptID.Unique = true
                ' MaxLength is checked when a value is set. The limits are 50 characters for
                ' qScriptID, 500 for Description, 3 for RootScript and 50 for KeyInBy.
                Me.columnqScriptID.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnRootScript.AllowDBNull = false
                Me.columnRootScript.MaxLength = 3
                ' No column gets a default value and all six refuse nulls. A row from
                ' New_AgencyProcessSequenceCalsavoRow therefore needs every field set before it is
                ' added, or the add throws.
                Me.columnSequence.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgencyProcessSequenceCalsavoRow() As _AgencyProcessSequenceCalsavoRow
                ' The row is created detached. It is not in Rows and is not counted until it is
                ' passed to Add_AgencyProcessSequenceCalsavoRow.
                Return CType(Me.NewRow,_AgencyProcessSequenceCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this method, which is why the casts of NewRow results elsewhere in
                ' this table succeed.
                Return New _AgencyProcessSequenceCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates typed row arrays.
                Return GetType(_AgencyProcessSequenceCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before typed ones. VB keeps each event's handler list in an implicit field with
                ' the Event suffix. That field is Nothing when no handler is attached, which skips
                ' building the event arguments.
                MyBase.OnRowChanged(e)
                If (Not (Me._AgencyProcessSequenceCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgencyProcessSequenceCalsavoRowChanged(Me, New _AgencyProcessSequenceCalsavoRowChangeEvent(CType(e.Row,_AgencyProcessSequenceCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed. A handler of the typed event that throws
                ' stops the change, just as a throwing untyped handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgencyProcessSequenceCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgencyProcessSequenceCalsavoRowChanging(Me, New _AgencyProcessSequenceCalsavoRowChangeEvent(CType(e.Row,_AgencyProcessSequenceCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked deleted. Reading its current values here throws,
                ' so handlers need the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgencyProcessSequenceCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgencyProcessSequenceCalsavoRowDeleted(Me, New _AgencyProcessSequenceCalsavoRowChangeEvent(CType(e.Row,_AgencyProcessSequenceCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row still holds its current values, before it is marked
                ' deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgencyProcessSequenceCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgencyProcessSequenceCalsavoRowDeleting(Me, New _AgencyProcessSequenceCalsavoRowChangeEvent(CType(e.Row,_AgencyProcessSequenceCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgencyProcessSequenceCalsavoRow(ByVal row As _AgencyProcessSequenceCalsavoRow)
                ' Rows.Remove deletes the row and accepts that change at once. No Deleted-state
                ' row is left behind for an update pass, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is any number of XML Schema elements
                ' followed by one diffgram element. Its two fixed attributes name the DataSet
                ' namespace and this table's type.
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
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgencyProcessSequenceCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full DataSet schema is what the table type refers to, so it must end up in
                ' the caller's schema set exactly once.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A set may already hold schemas for this target namespace. Each one is serialized
                ' and compared byte for byte with the DataSet schema, and an identical one means
                ' nothing is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears the buffer so each candidate schema is compared from an empty
                            ' stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first. Only then is the byte-by-byte pass
                            ' worth running.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end. With two
                                ' 100-byte streams that differ at byte 40, s1 stops short of 100
                                ' and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The position reaches the length only when every byte matched, so
                                ' the existing schema is reused.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well, so both streams are closed on every
                        ' path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so this schema is
                ' added once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenAgentAccountHistDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenAgentAccountHistRow)
            
            ''' <summary>
            ''' Builds the table with its fixed name. BeginInit and EndInit wrap the column and
            ''' constraint setup in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenAgentAccountHist"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not its columns or rows. The
            ''' source must belong to a DataSet, because table.DataSet is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Copies CaseSensitive, Locale and Namespace only when the source overrides its
                ' DataSet's value. Otherwise this table inherits them from the DataSet it joins.
                ' Locales are compared through their ToString names.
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
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Like the count in the other table, this includes rows marked deleted until
                    ' they are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenAgentAccountHistRow
                Get
                    ' Casts the row at the given position to the typed row; an index out of range
                    ' makes Rows throw.
                    Return CType(Me.Rows(index),sp_GenAgentAccountHistRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events for this table, carrying sp_GenAgentAccountHistRow instances.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenAgentAccountHistRowChanging As sp_GenAgentAccountHistRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenAgentAccountHistRowChanged As sp_GenAgentAccountHistRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
