' Defines part of a typed ADO.NET dataset. It holds a dataset-level XML schema provider, a fully
' built typed table keyed on qFundGrpCode, and the opening members of a second typed table. For
' each table, the public constructor builds its columns through InitClass between BeginInit and
' EndInit. The deserialization constructor and Clone instead call InitVars to re-bind the cached
' column fields by name. NewRowFromBuilder and GetRowType make every row the typed row class, and
' the OnRow overrides pass base row events on as typed events. Both schema methods serialize the
' dataset schema and add it to the caller's XmlSchemaSet unless a byte-matching schema for the
' same namespace is already there.
Namespace RS_Setting
Partial Public Class dsClSetting
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Returns a complex type whose content is a single wildcard in the dataset's namespace. As a
    ''' side effect it registers the dataset's own schema in xs, so a serializer using the returned
    ''' type can resolve that namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance, used only to read its Namespace and its serializable schema.
        Dim ds As dsClSetting = New dsClSetting()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema to register; its TargetNamespace selects which schemas already in xs it must
        ' be compared with.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' With no schema under that namespace there is nothing to compare, and control goes
        ' straight to xs.Add.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate is serialized once into s1, while s2 is reused for each existing
                ' schema in turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 keeps bytes from an earlier, longer schema from padding this
                    ' one and upsetting the length test.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rejects a schema without a byte scan.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops at the end of s1 or after the first
                        ' pair of bytes that differ; the empty body is intended, since ReadByte
                        ' itself advances the positions.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' s1 at its end counts as a match, so the early return leaves xs unchanged
                        ' and avoids adding a second copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early return and on any exception, so both streams are closed on
                ' every exit path.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no existing schema passed the comparison; xs
        ' then holds this schema as well.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class aaDORDAVIOFundGrpCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundGrpCalsavoRow)
        
        ''' <summary>
        ''' Cached column references, so that the Column properties and the typed row avoid looking
        ''' up columns by name. InitClass sets them when the table is built, and InitVars re-binds
        ''' them after deserialization or Clone.
        ''' </summary>
        Private columnqFundGrpCode As Global.System.Data.DataColumn
        
        Private columnFundGrpName As Global.System.Data.DataColumn
        
        Private columnFundGrpPrefix As Global.System.Data.DataColumn
        
        Private columnFundGrpPrefixMap As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundGrpCalsavo"
            ' BeginInit and EndInit bracket the column and constraint setup, so the whole schema
            ' is applied as one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values; otherwise this table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than as objects.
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
            ' InitVars then points the cached fields at those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundGrpCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field, which is Nothing until InitClass or InitVars has run.
                Return Me.columnqFundGrpCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundGrpNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundGrpName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundGrpPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundGrpPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundGrpPrefixMapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundGrpPrefixMap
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
                ' Equals Rows.Count, so rows marked Deleted but not yet accepted are still
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundGrpCalsavoRow
            Get
                ' An index outside 0 to Count-1 throws from Rows. The cast cannot fail because
                ' NewRowFromBuilder only creates typed rows.
                Return CType(Me.Rows(index),aaDORDAVIOFundGrpCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events repeat the base row events with a typed row; they are raised only
        ''' from the OnRow overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpCalsavoRowChanging As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpCalsavoRowChanged As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpCalsavoRowDeleting As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundGrpCalsavoRowDeleted As aaDORDAVIOFundGrpCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFundGrpCalsavoRow(ByVal row As aaDORDAVIOFundGrpCalsavoRow)
            ' Adds a row made by NewaaDORDAVIOFundGrpCalsavoRow. A duplicate qFundGrpCode raises a
            ' ConstraintException, and a required column left null raises NoNullAllowedException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFundGrpCalsavoRow(ByVal qFundGrpCode As String, ByVal FundGrpName As String, ByVal FundGrpPrefix As String, ByVal FundGrpPrefixMap As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFundGrpCalsavoRow
            Dim rowaaDORDAVIOFundGrpCalsavoRow As aaDORDAVIOFundGrpCalsavoRow = CType(Me.NewRow,aaDORDAVIOFundGrpCalsavoRow)
            ' The array order must match the column order from InitClass: code, name, prefix,
            ' prefix map, key-in date, key-in by. For example, ("A1", "Alpha", "AL", "ALMAP",
            ' Today, "user") fills those six columns in that order.
            Dim columnValuesArray() As Object = New Object() {qFundGrpCode, FundGrpName, FundGrpPrefix, FundGrpPrefixMap, KeyInDate, KeyInBy}
            ' Setting ItemArray checks each value against its column's type and MaxLength before
            ' the row joins the table.
            rowaaDORDAVIOFundGrpCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOFundGrpCalsavoRow)
            Return rowaaDORDAVIOFundGrpCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundGrpCode(ByVal qFundGrpCode As String) As aaDORDAVIOFundGrpCalsavoRow
            ' Rows.Find searches on the primary key set in InitClass, so the single value is the
            ' qFundGrpCode. It returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qFundGrpCode}),aaDORDAVIOFundGrpCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema without rows into an instance from CreateInstance.
            ' InitVars then makes the column properties return the clone's own columns.
            Dim cln As aaDORDAVIOFundGrpCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFundGrpCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this wherever it needs a new table of the same kind, so copies
            ' stay the typed class.
            Return New aaDORDAVIOFundGrpCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name lookup returns Nothing for a missing column, so the cached field would then
            ' be Nothing instead of causing an error here.
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnFundGrpName = MyBase.Columns("FundGrpName")
            Me.columnFundGrpPrefix = MyBase.Columns("FundGrpPrefix")
            Me.columnFundGrpPrefixMap = MyBase.Columns("FundGrpPrefixMap")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls sets the column order that AddaaDORDAVIOFundGrpCalsavoRow relies
            ' on.
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnFundGrpName = New Global.System.Data.DataColumn("FundGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpName)
            Me.columnFundGrpPrefix = New Global.System.Data.DataColumn("FundGrpPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpPrefix)
            Me.columnFundGrpPrefixMap = New Global.System.Data.DataColumn("FundGrpPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpPrefixMap)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final true makes this constraint the primary key, which FindByqFundGrpCode
            ' depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundGrpCode}, true))
            ' The key column must be non-null and unique. Its MaxLength of 15 means a longer
            ' string is rejected when assigned.
            Me.columnqFundGrpCode.AllowDBNull = false
            Me.columnqFundGrpCode.Unique = true
            Me.columnqFundGrpCode.MaxLength = 15
            ' Every column in this table is required, so a row added without a value in any of
            ' them is refused.
            Me.columnFundGrpName.AllowDBNull = false
            Me.columnFundGrpName.MaxLength = 100
            Me.columnFundGrpPrefix.AllowDBNull = false
            Me.columnFundGrpPrefix.MaxLength = 6
            Me.columnFundGrpPrefixMap.AllowDBNull = false
            Me.columnFundGrpPrefixMap.MaxLength = 20
            ' KeyInDate has no MaxLength because it holds Date values, not strings.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFundGrpCalsavoRow() As aaDORDAVIOFundGrpCalsavoRow
            ' The new row is detached and joins Rows only after it is passed to
            ' AddaaDORDAVIOFundGrpCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOFundGrpCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Together with GetRowType, this makes every row the typed class, so the CType casts
            ' to aaDORDAVIOFundGrpCalsavoRow succeed.
            Return New aaDORDAVIOFundGrpCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundGrpCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event. Event args are built only when a
            ' typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOFundGrpCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpCalsavoRowChanged(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception from a typed handler stops
            ' the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFundGrpCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpCalsavoRowChanging(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFundGrpCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpCalsavoRowDeleted(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete is applied; a handler can still read the row's current
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFundGrpCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundGrpCalsavoRowDeleting(Me, New aaDORDAVIOFundGrpCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFundGrpCalsavoRow(ByVal row As aaDORDAVIOFundGrpCalsavoRow)
            ' Rows.Remove takes the row out of the collection completely, so no Deleted state is
            ' left for change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClSetting = New dsClSetting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema appear zero or
            ' more times with no upper limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' With Lax processing, content is validated only where a matching declaration is
            ' found, and anything else is accepted as is.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values tie the serialized form to this dataset's namespace and this table
            ' class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFundGrpCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Compares the dataset schema with those already in xs, exactly as in
            ' GetTypedDataSetSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the bytes left from the previous schema before writing the next
                        ' one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together while their bytes agree; ReadByte
                            ' moves the positions, so the body stays empty.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, and xs is left
                            ' unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema when no existing schema for its namespace was treated as
            ' equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAUPricingFieldDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingFieldRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so it is already in place when the columns
            ' are defined.
            Me.TableName = "BoAAAUPricingField"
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
            ' The base constructor rebuilds the columns from serialized data, and InitVars then
            ' re-binds the cached column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
End Namespace
