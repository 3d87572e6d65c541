' Defines two typed in-memory tables inside one DataSet: a holiday table keyed on holiday code,
' state and country, and a language table exposing its columns and rows by index. Rows for the
' holiday table are built with NewaaDORDAVIOHolidayCalsavoRow or the seven-value Add overload,
' stored through the base Rows collection and located by the three-part key. Each base row
' notification is re-raised as a typed event carrying the row and action. After a clone or
' deserialization, InitVars must run so the cached column fields point at the table's current
' columns. GetTypedTableSchema describes the table to XML serialization and registers the DataSet
' schema in the caller's schema set at most once.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOHolidayCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOHolidayCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a row edit, add or commit is applied, with the row cast
        ''' to the typed row class; only raised when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOHolidayCalsavoRowChanging As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the change has been applied to the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOHolidayCalsavoRowChanged As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting fires while the row still holds its values; by the time Deleted fires, current
        ''' values of the row can no longer be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOHolidayCalsavoRowDeleting As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOHolidayCalsavoRowDeleted As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists; it must be a detached row made by this table, and the
        ''' unique key and non-null rules are checked when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOHolidayCalsavoRow(ByVal row As aaDORDAVIOHolidayCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOHolidayCalsavoRow(ByVal qHolidayCodeID As String, ByVal HolidayDesc As String, ByVal qStateID As String, ByVal HolidayDate As Date, ByVal qCountryID As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOHolidayCalsavoRow
            Dim rowaaDORDAVIOHolidayCalsavoRow As aaDORDAVIOHolidayCalsavoRow = CType(Me.NewRow,aaDORDAVIOHolidayCalsavoRow)
            ' A string longer than its column's MaxLength fails here: a country value of three
            ' characters exceeds the limit of 2 and is rejected before the row is added.
            Dim columnValuesArray() As Object = New Object() {qHolidayCodeID, HolidayDesc, qStateID, HolidayDate, qCountryID, KeyInDate, KeyInBy}
            rowaaDORDAVIOHolidayCalsavoRow.ItemArray = columnValuesArray
            ' A second row with the same code, state and country triple raises a constraint error
            ' here, and the row is not added.
            Me.Rows.Add(rowaaDORDAVIOHolidayCalsavoRow)
            Return rowaaDORDAVIOHolidayCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqHolidayCodeIDqStateIDqCountryID(ByVal qHolidayCodeID As String, ByVal qStateID As String, ByVal qCountryID As String) As aaDORDAVIOHolidayCalsavoRow
            ' Rows.Find works because Constraint1 was created as the primary key; values must be
            ' passed as code, state, country, and Nothing is returned when no row matches.
            Return CType(Me.Rows.Find(New Object() {qHolidayCodeID, qStateID, qCountryID}),aaDORDAVIOHolidayCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone is made through CreateInstance and gets its own column objects, so
            ' InitVars rebinds the typed column fields to the clone's columns instead of leaving
            ' them on the columns of this table.
            Dim cln As aaDORDAVIOHolidayCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOHolidayCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone produce an instance of this typed table rather
            ' than a plain DataTable.
            Return New aaDORDAVIOHolidayCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqHolidayCodeID = MyBase.Columns("qHolidayCodeID")
            Me.columnHolidayDesc = MyBase.Columns("HolidayDesc")
            Me.columnqStateID = MyBase.Columns("qStateID")
            Me.columnHolidayDate = MyBase.Columns("HolidayDate")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ItemArray position, which the
            ' Add overload depends on.
            Me.columnqHolidayCodeID = New Global.System.Data.DataColumn("qHolidayCodeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqHolidayCodeID)
            Me.columnHolidayDesc = New Global.System.Data.DataColumn("HolidayDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolidayDesc)
            Me.columnqStateID = New Global.System.Data.DataColumn("qStateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStateID)
            Me.columnHolidayDate = New Global.System.Data.DataColumn("HolidayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolidayDate)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this three-column constraint the table's PrimaryKey, which is
            ' what FindByqHolidayCodeIDqStateIDqCountryID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqHolidayCodeID, Me.columnqStateID, Me.columnqCountryID}, true))
            ' All seven columns reject DBNull. A row from NewaaDORDAVIOHolidayCalsavoRow needs every field
            ' set before it is added.
            Me.columnqHolidayCodeID.AllowDBNull = false
            ' String limits are 15 for the holiday code, 50 for the description, 5 for the state,
            ' 2 for the country and 20 for the entry user; the two Date columns have no length
            ' limit.
            Me.columnqHolidayCodeID.MaxLength = 15
            Me.columnHolidayDesc.AllowDBNull = false
            Me.columnHolidayDesc.MaxLength = 50
            Me.columnqStateID.AllowDBNull = false
            Me.columnqStateID.MaxLength = 5
            Me.columnHolidayDate.AllowDBNull = false
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOHolidayCalsavoRow() As aaDORDAVIOHolidayCalsavoRow
            ' The row is created detached, through NewRowFromBuilder, and no column defines a
            ' default value, so it has to be filled in and then passed to the Add overload that
            ' takes a row.
            Return CType(Me.NewRow,aaDORDAVIOHolidayCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes every row created by this table, including rows made during merges and loads,
            ' an instance of the typed row class.
            Return New aaDORDAVIOHolidayCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which uses it when building arrays of
            ' rows.
            Return GetType(aaDORDAVIOHolidayCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base notification runs first, so ordinary RowChanged handlers see the change
            ' before the typed event does; the null check avoids building the typed argument when
            ' nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOHolidayCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOHolidayCalsavoRowChanged(Me, New aaDORDAVIOHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed; an exception thrown by a typed handler
            ' propagates out of the operation that triggered it.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOHolidayCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOHolidayCalsavoRowChanging(Me, New aaDORDAVIOHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed on is already in the Deleted state, so handlers can use its identity
            ' but not its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOHolidayCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOHolidayCalsavoRowDeleted(Me, New aaDORDAVIOHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOHolidayCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOHolidayCalsavoRowDeleting(Me, New aaDORDAVIOHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOHolidayCalsavoRow(ByVal row As aaDORDAVIOHolidayCalsavoRow)
            ' Rows.Remove deletes and accepts in one step, so the row is detached and leaves no
            ' pending delete to send to a data source later.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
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
            ' Takes the namespace from a new DataSet instance, so the attribute always matches the
            ' namespace declared by the DataSet itself.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOHolidayCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Serializes the DataSet schema once into s1, then compares it against each schema
            ' already registered under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write
                        ' to keep leftover bytes from an earlier schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so only equal lengths reach
                        ' the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams before comparing, so the loop stops
                            ' one byte past the first difference: for two 10-byte schemas
                            ' differing at byte 3, s1.Position ends at 4, not 10, and the search
                            ' continues.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equals Length only when every byte matched, meaning an
                            ' identical schema is already present and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, including the early Return on a
                    ' match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema matched, or when xs had no schema for this target
            ' namespace at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOLanguageCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOLanguageCalsavoRow)
        
        ''' <summary>
        ''' Column creation runs between BeginInit and EndInit, so the columns and their rules are
        ''' set up as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOLanguageCalsavo"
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the fields set by InitClass or InitVars and are Nothing if a
        ''' column of that name was not found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qLanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqLanguageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LanguageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageName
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
        ''' Same value as Rows.Count; Browsable(False) keeps it out of designer property lists.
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
        ''' Index bounds are checked by the Rows collection, which throws for an index below 0 or
        ''' not below Count; the row is returned cast to the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOLanguageCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOLanguageCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging and RowChanged events for the language table,
        ''' each passing the typed row and the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOLanguageCalsavoRowChanging As aaDORDAVIOLanguageCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOLanguageCalsavoRowChanged As aaDORDAVIOLanguageCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
