' Defines typed DataTable classes nested in the dsCALSAVOCommon DataSet: one holds language
' records looked up by qLanguageID, the other holds state records looked up by the pair qStateID
' and qCountryID. A table's public constructor wraps InitClass between BeginInit and EndInit to
' build its columns and constraints. InitVars only rebinds the cached column fields to columns
' that already exist, which is why Clone and the serialization constructor call it instead of
' InitClass. The Add overloads create rows through NewRow, which NewRowFromBuilder turns into the
' typed row class, and the language table's OnRow overrides re-raise the base notifications as
' typed events. Its GetTypedTableSchema supplies the table's XML schema and adds the DataSet
' schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_UtilityService
Partial Public Class dsCALSAVOCommon
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOLanguageCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOLanguageCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handling, and only when at least one handler is
        ''' attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOLanguageCalsavoRowDeleting As aaDORDAVIOLanguageCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, when the row has already been marked deleted or detached, so
        ''' reading its current values from a handler can throw.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOLanguageCalsavoRowDeleted As aaDORDAVIOLanguageCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOLanguageCalsavoRow(ByVal row As aaDORDAVIOLanguageCalsavoRow)
            ' The row must come from this table's NewaaDORDAVIOLanguageCalsavoRow. Adding a row that
            ' already belongs to a table throws an ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOLanguageCalsavoRow(ByVal qLanguageID As String, ByVal LanguageName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOLanguageCalsavoRow
            ' Creates, fills and attaches a row in one call; the values are placed by position, so
            ' the argument order qLanguageID, LanguageName, KeyInDate, KeyInBy must match the
            ' order in which InitClass adds the columns.
            Dim rowaaDORDAVIOLanguageCalsavoRow As aaDORDAVIOLanguageCalsavoRow = CType(Me.NewRow,aaDORDAVIOLanguageCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qLanguageID, LanguageName, KeyInDate, KeyInBy}
            ' Setting ItemArray on the still-detached row enforces MaxLength, so a six-character
            ' qLanguageID is rejected here before the row reaches the table.
            rowaaDORDAVIOLanguageCalsavoRow.ItemArray = columnValuesArray
            ' A qLanguageID already present in the table makes this Add throw a
            ' ConstraintException, and the row is then not added.
            Me.Rows.Add(rowaaDORDAVIOLanguageCalsavoRow)
            Return rowaaDORDAVIOLanguageCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqLanguageID(ByVal qLanguageID As String) As aaDORDAVIOLanguageCalsavoRow
            ' Rows.Find searches the primary key, which the UniqueConstraint in InitClass sets to
            ' qLanguageID through its final True argument; Nothing is returned when no row has
            ' that key.
            Return CType(Me.Rows.Find(New Object() {qLanguageID}),aaDORDAVIOLanguageCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone makes the copy through CreateInstance, so the cast to this type holds;
            ' InitVars then re-reads the column fields from the copy's own Columns collection, so
            ' the typed column accessors refer to the copy and not to the source table.
            Dim cln As aaDORDAVIOLanguageCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOLanguageCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls this whenever it needs a fresh instance of this table, as
            ' in Clone; returning the typed class is what keeps the cast in Clone valid.
            Return New aaDORDAVIOLanguageCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, and the name indexer returns Nothing for an unknown
            ' name, so renaming a column in InitClass without changing it here leaves the matching
            ' field Nothing.
            Me.columnqLanguageID = MyBase.Columns("qLanguageID")
            Me.columnLanguageName = MyBase.Columns("LanguageName")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which defines the positions used by the ItemArray
            ' assignment in AddaaDORDAVIOLanguageCalsavoRow.
            Me.columnqLanguageID = New DataColumn("qLanguageID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqLanguageID)
            Me.columnLanguageName = New DataColumn("LanguageName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageName)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this constraint the table's primary key, which is what
            ' FindByqLanguageID searches and what rejects duplicate qLanguageID values.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqLanguageID}, true))
            Me.columnqLanguageID.AllowDBNull = false
            Me.columnqLanguageID.Unique = true
            ' Length limits are qLanguageID up to 5 characters, LanguageName up to 50 and KeyInBy
            ' up to 20; a longer string assigned to one of these columns is rejected with an
            ' ArgumentException.
            Me.columnqLanguageID.MaxLength = 5
            Me.columnLanguageName.AllowDBNull = false
            Me.columnLanguageName.MaxLength = 50
            ' All four columns disallow DBNull, so every value must be present before a row can be
            ' added to the table.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOLanguageCalsavoRow() As aaDORDAVIOLanguageCalsavoRow
            ' Returns a detached row whose null rules are not yet checked; it joins the table only
            ' when passed to AddaaDORDAVIOLanguageCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOLanguageCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This makes NewRow produce typed rows. The casts in AddaaDORDAVIOLanguageCalsavoRow and
            ' NewaaDORDAVIOLanguageCalsavoRow depend on it.
            Return New aaDORDAVIOLanguageCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds, matching the type
            ' NewRowFromBuilder constructs.
            Return GetType(aaDORDAVIOLanguageCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handling runs first, then the typed event is raised only if a handler is
            ' attached; the cast of e.Row holds because the base class creates this table's rows
            ' through NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOLanguageCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOLanguageCalsavoRowChanged(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown by a handler
            ' propagates out of the call that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOLanguageCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOLanguageCalsavoRowChanging(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the deleted notification.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOLanguageCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOLanguageCalsavoRowDeleted(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the notification sent before a delete takes
            ' effect.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOLanguageCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOLanguageCalsavoRowDeleting(Me, New aaDORDAVIOLanguageCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOLanguageCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOLanguageCalsavoRow(ByVal row As aaDORDAVIOLanguageCalsavoRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' no pending deletion is kept in the table's change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is any number of XML Schema elements followed by
            ' at least one diffgram element, plus fixed attributes that name the DataSet namespace
            ' and this table's type name.
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOLanguageCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is added to xs only when no schema with the same target
            ' namespace and identical serialized bytes is already registered, so repeated requests
            ' from typed tables do not add it twice.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written into s1 once; each candidate in the same
                    ' namespace is written into s2, which is truncated first so bytes left from
                    ' the previous candidate are not compared.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Bytes are compared only when the lengths match; for two 812-byte writes,
                        ' both streams are read in step until a byte differs or s1 ends, and
                        ' reaching the end of s1 means the schemas are identical, so the type is
                        ' returned without adding anything.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path, including the early Return
                    ' inside the comparison loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for that target namespace or when no registered schema
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOStateCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOStateCalsavoRow)
        
        ''' <summary>
        ''' Cached column references for the state table; the typed column properties return them
        ''' directly, so they stay Nothing until InitClass or InitVars has run.
        ''' </summary>
        Private columnqStateID As DataColumn
        
        Private columnStateName As DataColumn
        
        Private columnqCountryID As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the table's columns and constraints are
            ' set up as one initialization step.
            MyBase.New
            Me.TableName = "aaDORDAVIOStateCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet, so a table that inherits these from its DataSet keeps inheriting
            ' them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo instances for the same
            ' culture name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the schema and data from the serialized form; InitVars
            ' then binds the column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStateIDColumn() As DataColumn
            Get
                Return Me.columnqStateID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateNameColumn() As DataColumn
            Get
                Return Me.columnStateName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows that are marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOStateCalsavoRow
            Get
                ' Indexes Rows by position, so an index outside 0 to Count minus 1 throws an
                ' IndexOutOfRangeException, and a row marked Deleted is still returned.
                Return CType(Me.Rows(index),aaDORDAVIOStateCalsavoRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStateCalsavoRowChanging As aaDORDAVIOStateCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStateCalsavoRowChanged As aaDORDAVIOStateCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStateCalsavoRowDeleting As aaDORDAVIOStateCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOStateCalsavoRowDeleted As aaDORDAVIOStateCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOStateCalsavoRow(ByVal row As aaDORDAVIOStateCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOStateCalsavoRow(ByVal qStateID As String, ByVal StateName As String, ByVal qCountryID As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOStateCalsavoRow
            ' Values are placed by position in the order qStateID, StateName, qCountryID,
            ' KeyInDate, KeyInBy, which must match the order of the table's columns.
            Dim rowaaDORDAVIOStateCalsavoRow As aaDORDAVIOStateCalsavoRow = CType(Me.NewRow,aaDORDAVIOStateCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qStateID, StateName, qCountryID, KeyInDate, KeyInBy}
            rowaaDORDAVIOStateCalsavoRow.ItemArray = columnValuesArray
            ' A constraint violation, such as a duplicate key or a missing value in a column that
            ' disallows DBNull, makes this Add throw, and the row is not added.
            Me.Rows.Add(rowaaDORDAVIOStateCalsavoRow)
            Return rowaaDORDAVIOStateCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStateIDqCountryID(ByVal qStateID As String, ByVal qCountryID As String) As aaDORDAVIOStateCalsavoRow
            ' Rows.Find matches the values against the primary key columns in order, so it works
            ' only with a two-column key in this order; the same qStateID under two different
            ' qCountryID values gives two distinct rows, and Nothing is returned when the pair is
            ' absent.
            Return CType(Me.Rows.Find(New Object() {qStateID, qCountryID}),aaDORDAVIOStateCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' Same rebinding as in the language table's Clone: the copy's column fields are
            ' re-read from its own Columns collection.
            Dim cln As aaDORDAVIOStateCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOStateCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returns the typed class so that the cast in Clone holds.
            Return New aaDORDAVIOStateCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Name lookups return Nothing for a missing column, so these names must stay in step
            ' with the column names the table is built with.
            Me.columnqStateID = MyBase.Columns("qStateID")
            Me.columnStateName = MyBase.Columns("StateName")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
