' Defines typed DataTable classes nested in the dsCALSAVOCommon DataSet. One is a language table
' keyed on qLanguageID. The other is a state table whose rows are looked up by the pair qStateID
' and qCountryID. Column fields are created by InitClass, and InitVars rebinds them by name after
' cloning or deserialization, so typed accessors point at the table's own columns. Add, find and
' remove helpers wrap the base Rows collection, each OnRow override forwards a base change event
' as a typed event with the same row and action, and GetTypedTableSchema supplies the XML schema
' used when a table is serialized.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOLanguageCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOLanguageCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling, before the deletion is applied,
            ''' so handlers still see the row as it was.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOLanguageCalsavoRowDeleting As aaDORDAVIOLanguageCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base deletion handling has finished for the row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOLanguageCalsavoRowDeleted As aaDORDAVIOLanguageCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller obtained from NewaaDORDAVIOLanguageCalsavoRow. Rows.Add
            ''' enforces the not-null and unique rules from InitClass, so a row repeating an
            ''' existing qLanguageID is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOLanguageCalsavoRow(ByVal row As aaDORDAVIOLanguageCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call; the arguments are assigned by position, so
            ''' their order must match the column order InitClass creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOLanguageCalsavoRow(ByVal qLanguageID As String, ByVal LanguageName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOLanguageCalsavoRow
                Dim rowaaDORDAVIOLanguageCalsavoRow As aaDORDAVIOLanguageCalsavoRow = CType(Me.NewRow,aaDORDAVIOLanguageCalsavoRow)
                ' Positions 0 to 3 map to qLanguageID, LanguageName, KeyInDate and KeyInBy;
                ' reordering the columns in InitClass without changing this array would put values
                ' into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qLanguageID, LanguageName, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks each value against its column, so a six-character
                ' qLanguageID fails against the MaxLength of 5 before the row is ever added.
                rowaaDORDAVIOLanguageCalsavoRow.ItemArray = columnValuesArray
                ' Adding fires the RowChanging and RowChanged overrides below, so typed event
                ' handlers run before this method returns the row.
                Me.Rows.Add(rowaaDORDAVIOLanguageCalsavoRow)
                Return rowaaDORDAVIOLanguageCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key, which InitClass sets to qLanguageID through the
            ''' constraint flagged as primary key; returns Nothing when no row has that ID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqLanguageID(ByVal qLanguageID As String) As aaDORDAVIOLanguageCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qLanguageID}),aaDORDAVIOLanguageCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's schema but not its rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone builds the copy through CreateInstance, which is why the cast to
                ' this typed table holds.
                Dim cln As aaDORDAVIOLanguageCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOLanguageCalsavoDataTable)
                ' Rebinds the column fields to the clone's own columns by name; without this, the
                ' copy's typed column properties could refer to columns belonging to another table
                ' instance.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returns a fresh typed instance, so base operations such as Clone produce this class
            ''' rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOLanguageCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name, so it works on any instance whose columns carry these
            ''' names, and it leaves a field Nothing when no column of that name exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqLanguageID = MyBase.Columns("qLanguageID")
                Me.columnLanguageName = MyBase.Columns("LanguageName")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the four columns and their rules from scratch, whereas InitVars only binds
            ''' fields to columns that already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the positional order used by the
                ' value array in the add overload.
                Me.columnqLanguageID = New Global.System.Data.DataColumn("qLanguageID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLanguageID)
                Me.columnLanguageName = New Global.System.Data.DataColumn("LanguageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLanguageName)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes Constraint1 the primary key, which FindByqLanguageID
                ' depends on; a primary key also rules out nulls in qLanguageID.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqLanguageID}, true))
                Me.columnqLanguageID.AllowDBNull = false
                Me.columnqLanguageID.Unique = true
                ' The length limits of 5, 50 and 20 characters below are checked whenever a value
                ' is assigned to a row, not only when the row is added.
                Me.columnqLanguageID.MaxLength = 5
                Me.columnLanguageName.AllowDBNull = false
                Me.columnLanguageName.MaxLength = 50
                ' KeyInDate has no length limit because it is a Date column, but it must still
                ' hold a value before the row can be added.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not part of Rows until it is
            ''' passed to AddaaDORDAVIOLanguageCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOLanguageCalsavoRow() As aaDORDAVIOLanguageCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOLanguageCalsavoRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this, so every row the table creates is the typed row class, which the
            ''' casts in the add and event methods rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOLanguageCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it holds, for example when it creates arrays of
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOLanguageCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Each override runs the base handling first, so the untyped event fires before the
            ''' typed one, and then wraps the same row and action in the typed event arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOLanguageCalsavoRowChanged(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied, so handlers see the row while the pending action
            ''' named in e.Action has yet to take effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOLanguageCalsavoRowChanging(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOLanguageCalsavoRowDeleted(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOLanguageCalsavoRowDeleting(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and detaches the row at once, unlike the row's Delete, which
            ''' leaves it marked Deleted until changes are accepted. A removed row therefore leaves
            ''' no pending deletion behind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOLanguageCalsavoRow(ByVal row As aaDORDAVIOLanguageCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table as open content carrying a namespace and a
            ''' type name, and makes sure the dataset's full schema is present in xs exactly once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is the source of both the namespace value and the full
                ' schema written below.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                ' Allows any number of elements, including none, from the XML Schema namespace,
                ' which carries an inline schema.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one element from the diffgram namespace, which holds the
                ' table's row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute takes its value from a new dsCALSAVOCommon, so it
                ' always follows the dataset's Namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Records the typed table class name as a fixed attribute alongside the namespace.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOLanguageCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole dataset schema, which also describes this table, is what ends up in
                ' the schema set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when the set already holds schemas for the same
                ' target namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once. Each candidate is written to s2,
                        ' which is emptied first so that bytes from the previous candidate never
                        ' linger.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte loop
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until the bytes differ or s1 runs
                                ' out. For example, with three-byte streams that differ at the
                                ' second byte, the loop stops with s1.Position at 2, short of 3,
                                ' and that candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the candidate matched, so the type
                                ' is returned without adding a second copy of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit, including the early return from
                        ' inside the comparison loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No byte-identical schema was found, so the dataset's schema is added before the
                ' type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOStateCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStateCalsavoRow)
            
            ''' <summary>
            ''' Names the table, then runs InitClass between BeginInit and EndInit, so columns and
            ''' constraints are set up as one initialization step before the table is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOStateCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. The table must belong to a DataSet, because each check reads table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the dataset's own, so a table
                ' that matched its dataset keeps following the dataset's value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so two objects for the same culture count
                ' as equal; for example, an en-US table in an en-US dataset leaves Locale
                ' untouched.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data, so only InitVars
            ''' is needed to bind the fields; running InitClass here would try to add columns whose
            ''' names already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the fields bound by InitVars, and a property is Nothing
            ''' if no column of that name was found.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStateIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStateID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StateNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStateName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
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
            
            ''' <summary>
            ''' Equals Rows.Count; the Browsable attribute hides it from property browsers.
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
            ''' Casts the row at index to the typed row; an index outside 0 to Count minus 1 throws
            ''' from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOStateCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOStateCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, carrying the row already cast to
            ''' aaDORDAVIOStateCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOStateCalsavoRowChanging As aaDORDAVIOStateCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOStateCalsavoRowChanged As aaDORDAVIOStateCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOStateCalsavoRowDeleting As aaDORDAVIOStateCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOStateCalsavoRowDeleted As aaDORDAVIOStateCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row built by the caller; Rows.Add applies the table's constraints at this
            ''' point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOStateCalsavoRow(ByVal row As aaDORDAVIOStateCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position in the order qStateID, StateName, qCountryID,
            ''' KeyInDate, KeyInBy, which must match the order of the table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOStateCalsavoRow(ByVal qStateID As String, ByVal StateName As String, ByVal qCountryID As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOStateCalsavoRow
                Dim rowaaDORDAVIOStateCalsavoRow As aaDORDAVIOStateCalsavoRow = CType(Me.NewRow,aaDORDAVIOStateCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qStateID, StateName, qCountryID, KeyInDate, KeyInBy}
                rowaaDORDAVIOStateCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOStateCalsavoRow)
                Return rowaaDORDAVIOStateCalsavoRow
            End Function
            
            ''' <summary>
            ''' Keys are passed as qStateID then qCountryID, and Rows.Find matches them against the
            ''' primary key columns in key order. It returns Nothing when no row matches and throws
            ''' if the table has no primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStateIDqCountryID(ByVal qStateID As String, ByVal qCountryID As String) As aaDORDAVIOStateCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qStateID, qCountryID}),aaDORDAVIOStateCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As with the language table, the cast holds because the base clone creates the
                ' copy through CreateInstance.
                Dim cln As aaDORDAVIOStateCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOStateCalsavoDataTable)
                ' Rebinds the five column fields to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOStateCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the five column fields by name, in the same way as the language table's
            ''' InitVars, and leaves a field Nothing where no column of that name exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStateID = MyBase.Columns("qStateID")
                Me.columnStateName = MyBase.Columns("StateName")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
