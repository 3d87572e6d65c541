' Holds two strongly typed tables nested in a DataSet. One stores email addresses keyed by group
' and address; the other stores field validation groups with a sequence number and a description.
' The email table builds its columns and primary-key constraint in InitClass, and InitVars rebinds
' the cached column fields by name after cloning. Typed rows come from NewRowFromBuilder, and adds
' and removes go through Rows, so the overridden On… handlers re-raise the base row events as
' typed events. GetTypedTableSchema gives the XML schema for serialization and adds the DataSet's
' schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOEmailAddCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOEmailAddCalsavoRow)
            
            ''' <summary>
            ''' Cached reference to the qEmailGrp column. InitClass sets it when the table is first
            ''' built, and InitVars sets it when the columns already exist, so it must be refreshed
            ''' whenever the column set is replaced.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnqEmailGrp As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached EmailAdd column; with qEmailGrp it forms the primary key that
            ''' FindByqEmailGrpEmailAdd searches.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnEmailAdd As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached KeyInDate column, typed as Date and required in every row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached KeyInBy column, a required string of at most 20 characters.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base RowDeleting event, while the row still
            ''' holds its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowDeleting As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state, so handlers can read
            ''' only its original values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOEmailAddCalsavoRowDeleted As aaDORDAVIOEmailAddCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add checks the unique key on (qEmailGrp, EmailAdd) and the AllowDBNull rules,
            ''' so a duplicate pair or a missing required value throws and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOEmailAddCalsavoRow(ByVal row As aaDORDAVIOEmailAddCalsavoRow)
                ' The row must come from NewaaDORDAVIOEmailAddCalsavoRow on this table and must not already
                ' belong to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The values are applied by position, so their
            ''' order must match the order in which InitClass adds the columns: group, address,
            ''' date, user.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOEmailAddCalsavoRow(ByVal qEmailGrp As String, ByVal EmailAdd As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOEmailAddCalsavoRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' succeeds.
                Dim rowaaDORDAVIOEmailAddCalsavoRow As aaDORDAVIOEmailAddCalsavoRow = CType(Me.NewRow,aaDORDAVIOEmailAddCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qEmailGrp, EmailAdd, KeyInDate, KeyInBy}
                ' Setting ItemArray fills columns 0 to 3 in order. A group name longer than 20
                ' characters is rejected here, before the row reaches the table.
                rowaaDORDAVIOEmailAddCalsavoRow.ItemArray = columnValuesArray
                ' A second call with the same pair, for example group "G1" with address "a", fails
                ' here on the unique constraint, leaving the first row as it was.
                Me.Rows.Add(rowaaDORDAVIOEmailAddCalsavoRow)
                Return rowaaDORDAVIOEmailAddCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEmailGrpEmailAdd(ByVal qEmailGrp As String, ByVal EmailAdd As String) As aaDORDAVIOEmailAddCalsavoRow
                ' Looks up the primary key, with the values given in key order: group first, then
                ' address. Strings are compared under the table's CaseSensitive setting, and
                ' Nothing is returned when no row matches.
                Return CType(Me.Rows.Find(New Object() {qEmailGrp, EmailAdd}),aaDORDAVIOEmailAddCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema, but
                ' the copy's typed column fields must be rebound to its own columns.
                Dim cln As aaDORDAVIOEmailAddCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOEmailAddCalsavoDataTable)
                ' Without this call, the typed column properties of the clone would not refer to
                ' the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base Clone and Copy, so copies are of this typed class and not a
                ' plain DataTable.
                Return New aaDORDAVIOEmailAddCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name in the existing collection. A name absent from
                ' Columns leaves the field Nothing.
                Me.columnqEmailGrp = MyBase.Columns("qEmailGrp")
                Me.columnEmailAdd = MyBase.Columns("EmailAdd")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes column positions 0 to 3, which the ItemArray
                ' overload relies on.
                Me.columnqEmailGrp = New Global.System.Data.DataColumn("qEmailGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEmailGrp)
                Me.columnEmailAdd = New Global.System.Data.DataColumn("EmailAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmailAdd)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes the two columns the table's PrimaryKey, which is what
                ' Rows.Find searches. Pairs ("G1","a") and ("G1","b") can coexist, but a second
                ' ("G1","a") is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEmailGrp, Me.columnEmailAdd}, true))
                ' Primary-key columns reject DBNull anyway; these lines also set the length limits
                ' the key columns must meet.
                Me.columnqEmailGrp.AllowDBNull = false
                ' Assigning a longer string to a column with MaxLength throws, so group and user
                ' are limited to 20 characters and the address to 50.
                Me.columnqEmailGrp.MaxLength = 20
                Me.columnEmailAdd.AllowDBNull = false
                Me.columnEmailAdd.MaxLength = 50
                ' KeyInDate is not part of the key, but a row without it still cannot be added.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOEmailAddCalsavoRow() As aaDORDAVIOEmailAddCalsavoRow
                ' The new row is detached and has the column defaults. It only joins the table
                ' when passed to AddaaDORDAVIOEmailAddCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOEmailAddCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by NewRow and during loading, so every row this table creates is the
                ' typed row class.
                Return New aaDORDAVIOEmailAddCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it builds typed row arrays.
                Return GetType(aaDORDAVIOEmailAddCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so untyped handlers run
                ' before typed ones.
                MyBase.OnRowChanged(e)
                ' e.Action tells handlers whether the row was added, changed, committed or rolled
                ' back.
                RaiseEvent aaDORDAVIOEmailAddCalsavoRowChanged(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same ordering as OnRowChanged. An exception from either handler stops the
                ' pending change.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOEmailAddCalsavoRowChanging(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row passed on is already in the Deleted state.
                RaiseEvent aaDORDAVIOEmailAddCalsavoRowDeleted(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the delete is applied, so the row's current values can still be
                ' read.
                RaiseEvent aaDORDAVIOEmailAddCalsavoRowDeleting(Me, New aaDORDAVIOEmailAddCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEmailAddCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOEmailAddCalsavoRow(ByVal row As aaDORDAVIOEmailAddCalsavoRow)
                ' Rows.Remove deletes the row and detaches it at once, unlike DataRow.Delete,
                ' which only marks it. A removed row therefore leaves no deleted entry for a later
                ' update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type used when the table is serialized alone. Its sequence
                ' accepts any number of XML Schema elements, then at least one diffgram element,
                ' both validated laxly.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is made only to read its namespace and its serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how a schema particle expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' These fixed attributes record the DataSet namespace and this table's type name,
                ' so the reader can rebuild the right typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOEmailAddCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A set can hold several schemas for one target namespace. Each is compared with
                ' this one so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written only once, into s1, and reused for every
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 lets one stream be reused for each candidate schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte walk is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams, so both positions
                                ' move together, and the walk stops at the first unequal pair or
                                ' at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The existing schema is
                                ' kept, and the type is returned without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams, including on the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so the DataSet
                ' schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOGrpValidationCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOGrpValidationCalsavoRow)
            
            ''' <summary>
            ''' Cached column fields for the validation table, read back through the matching
            ''' ...Column properties.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnqFieldName As Global.System.Data.DataColumn
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnqValidGroup As Global.System.Data.DataColumn
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnSequence As Global.System.Data.DataColumn
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnDescription As Global.System.Data.DataColumn
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOGrpValidationCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source overrides its
                ' DataSet's value, so settings it inherited stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, that is, by culture name.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. No columns or rows are
                ' copied by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFieldNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFieldName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValidGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqValidGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSequence
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGrpValidationCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOGrpValidationCalsavoRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowChanging As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowChanged As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowDeleting As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGrpValidationCalsavoRowDeleted As aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOGrpValidationCalsavoRow(ByVal row As aaDORDAVIOGrpValidationCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOGrpValidationCalsavoRow(ByVal qFieldName As String, ByVal qValidGroup As String, ByVal Sequence As Integer, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOGrpValidationCalsavoRow
                Dim rowaaDORDAVIOGrpValidationCalsavoRow As aaDORDAVIOGrpValidationCalsavoRow = CType(Me.NewRow,aaDORDAVIOGrpValidationCalsavoRow)
                ' For example, field "F1", group "G1" and sequence 3 land in columns 0, 1 and 2.
                ' Sequence is boxed as an Integer, matching its position.
                Dim columnValuesArray() As Object = New Object() {qFieldName, qValidGroup, Sequence, Description, KeyInDate, KeyInBy}
                rowaaDORDAVIOGrpValidationCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOGrpValidationCalsavoRow)
                Return rowaaDORDAVIOGrpValidationCalsavoRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
