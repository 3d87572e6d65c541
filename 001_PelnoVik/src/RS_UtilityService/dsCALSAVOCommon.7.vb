' Defines two strongly typed tables nested in the dsCALSAVOCommon dataset: a currency table keyed
' by qCurrencyCode, with required columns and length limits, and a two-column stock drop-list
' table whose columns are read-only. Each table creates its columns in InitClass and keeps them in
' private fields. InitVars re-reads those fields by column name after Clone or deserialization,
' when the columns already exist but the fields are not yet set. Row notifications from the base
' DataTable are overridden so they also raise typed events that carry the typed row.
' GetTypedTableSchema builds the XML schema type used for serialization and registers the
' dataset's schema in the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOCurrencyCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCurrencyCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base RowDeleted event, with the typed row and the
            ''' action taken from the base event arguments.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCurrencyCalsavoRowDeleted As aaDORDAVIOCurrencyCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists, usually one from NewaaDORDAVIOCurrencyCalsavoRow.
            ''' Rows.Add enforces the primary key, so a second row with an existing qCurrencyCode is
            ''' refused with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOCurrencyCalsavoRow(ByVal qCurrencyCode As String, ByVal CurrencyName As String, ByVal qCountryID As String, ByVal RoundOption As Integer, ByVal RoundDecPoint As Integer, ByVal SettTolerance As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCurrencyCalsavoRow
                ' NewRow creates the row through NewRowFromBuilder, so the cast to the typed row
                ' succeeds.
                Dim row As aaDORDAVIOCurrencyCalsavoRow = CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
                ' The values are matched to columns by position, so this order must stay the same
                ' as the order in which InitClass adds the columns: code, name, country, round
                ' option, decimal point, tolerance, date, user.
                Dim columnValuesArray() As Object = New Object() {qCurrencyCode, CurrencyName, qCountryID, RoundOption, RoundDecPoint, SettTolerance, KeyInDate, KeyInBy}
                row.ItemArray = columnValuesArray
                ' The unique key, required-column and MaxLength rules are enforced here or on
                ' assignment. A duplicate qCurrencyCode fails at this call and is not stored.
                Me.Rows.Add(row)
                Return row
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass creates on qCurrencyCode. Rows.Find
            ''' returns Nothing when no row matches, and the cast passes that Nothing through
            ''' unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCurrencyCode(ByVal qCurrencyCode As String) As aaDORDAVIOCurrencyCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qCurrencyCode}),aaDORDAVIOCurrencyCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so the cast to this type
                ' holds. The copy's columns are not the objects this table's fields point to.
                Dim cln As aaDORDAVIOCurrencyCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCurrencyCalsavoDataTable)
                ' Rebinds the clone's typed column fields to its own columns. Without this, the
                ' column properties of the clone would refer to nothing or to the wrong table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new, empty table of the same type,
            ''' such as during Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOCurrencyCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Reads the columns by name instead of creating them. This is used when the columns
            ''' already exist, after Clone or after deserialization. If a name is not found, the
            ''' collection indexer returns Nothing and the field is left as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnCurrencyName = MyBase.Columns("CurrencyName")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnRoundOption = MyBase.Columns("RoundOption")
                Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
                Me.columnSettTolerance = MyBase.Columns("SettTolerance")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order, and that order sets the positions used by
                ' ItemArray in AddaaDORDAVIOCurrencyCalsavoRow.
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnCurrencyName = New Global.System.Data.DataColumn("CurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyName)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundOption)
                Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundDecPoint)
                Me.columnSettTolerance = New Global.System.Data.DataColumn("SettTolerance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettTolerance)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key, which Rows.Find in
                ' FindByqCurrencyCode depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCurrencyCode}, true))
                Me.columnqCurrencyCode.AllowDBNull = false
                ' The Unique flag reflects the constraint above. Together with AllowDBNull it
                ' means every row has a distinct, non-null code.
                Me.columnqCurrencyCode.Unique = true
                ' A string column with MaxLength refuses longer values. A currency code can be at
                ' most 3 characters and a country ID (below) at most 2.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnCurrencyName.AllowDBNull = false
                Me.columnCurrencyName.MaxLength = 50
                Me.columnqCountryID.AllowDBNull = false
                Me.columnqCountryID.MaxLength = 2
                ' The remaining columns are also required, so a new row built with
                ' NewaaDORDAVIOCurrencyCalsavoRow must have all of them set before it is added.
                Me.columnRoundOption.AllowDBNull = false
                Me.columnRoundDecPoint.AllowDBNull = false
                Me.columnSettTolerance.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is limited to 20 characters and CurrencyName (above) to 50.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with no values set. It is not part of the table until
            ''' it is passed to AddaaDORDAVIOCurrencyCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOCurrencyCalsavoRow() As aaDORDAVIOCurrencyCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Every row that the base class creates for this table comes from here. That is why
            ''' the casts to aaDORDAVIOCurrencyCalsavoRow elsewhere in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCurrencyCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row type this table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCurrencyCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so handlers attached to the untyped RowChanged
                ' event see the change before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The cast relies on NewRowFromBuilder having created every row as the typed row.
                ' e.Action passes on the kind of change, such as Add, Change or Commit.
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanged(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied. An exception thrown by a handler here
                ' propagates out of the edit that triggered it.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanging(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs after a row is marked deleted. The typed event carries the same row that
                ' the base event reported.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleted(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the deletion, mirroring OnRowChanging: the base event first, then
                ' the typed one.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleting(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, not just marking it
            ''' Deleted. A later update from this table therefore has no deleted row to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table to XML serialization. The type is
            ''' a lax sequence of XML Schema elements plus one diffgram element, and has fixed
            ''' namespace and tableTypeName attributes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema
                ' elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once. MaxOccurs stays at its default
                ' of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace comes from a freshly constructed dataset, so it matches the
                ' namespace that the dataset's own schema declares.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOCurrencyCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema for the whole dataset, not only this table, is what gets registered
                ' in the schema set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before adding the schema, every schema already registered under the same target
                ' namespace is compared byte for byte with it, so repeated calls do not register
                ' the same schema again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate in the loop
                        ' is written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so that it holds only that
                            ' candidate's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' comparison runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte at a time, until s1 is
                                ' exhausted or a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the schema is treated as
                                ' already present and the type is returned without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was not in the set or no registered schema matched.
                ' In the second case, another schema with that namespace is added beside the
                ' existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class StockViewDropListDataTable
            Inherits Global.System.Data.TypedTableBase(Of StockViewDropListRow)
            
            ''' <summary>
            ''' These column fields are set either by InitClass or, for a cloned or deserialized
            ''' table, by InitVars.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns and their settings are
                ' set up as one initialization step.
                MyBase.New
                Me.TableName = "StockViewDropList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table, but creates no columns, so
                ' the column fields stay Nothing here. The source table must belong to a DataSet,
                ' because its DataSet is read in the checks below.
                MyBase.New
                Me.TableName = table.TableName
                ' The value is copied only when it differs from the dataset's, so in the usual
                ' case the table keeps following the dataset's setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form. For example, a table and dataset that
                ' both use the same culture name count as equal, and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table and its columns from the serialized
                ' data. InitVars must then bind the typed fields, or the column properties would
                ' return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field that InitClass or InitVars set. It is Nothing if neither has run
            ''' for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Rows marked Deleted stay in the Rows collection until changes are accepted, so they
            ''' are included in this count.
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
            ''' The index is passed straight to Rows, so an out-of-range index throws there. The
            ''' cast holds because NewRowFromBuilder creates every row as StockViewDropListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As StockViewDropListRow
                Get
                    Return CType(Me.Rows(index),StockViewDropListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base RowChanging event. The Changed event below
            ''' is raised the same way from OnRowChanged.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowChanging As StockViewDropListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowChanged As StockViewDropListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowDeleting As StockViewDropListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowDeleted As StockViewDropListRowChangeEventHandler
            
            ''' <summary>
            ''' A row that belongs to a different table is refused by Rows.Add. Rows for this table
            ''' should come from NewStockViewDropListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddStockViewDropListRow(ByVal row As StockViewDropListRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddStockViewDropListRow(ByVal qStockCode As String, ByVal StockName As String) As StockViewDropListRow
                Dim row As StockViewDropListRow = CType(Me.NewRow,StockViewDropListRow)
                ' The two values map to qStockCode and then StockName, matching the order in which
                ' InitClass adds the columns.
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName}
                row.ItemArray = columnValuesArray
                Me.Rows.Add(row)
                Return row
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As in the currency table, the clone is built through CreateInstance, and its
                ' fields must then be rebound by InitVars.
                Dim cln As StockViewDropListDataTable = CType(MyBase.Clone,StockViewDropListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returns an empty instance that the base class uses when it needs a new table of this
            ''' type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New StockViewDropListDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds both column fields by name. A missing column leaves its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qStockCode is added first and StockName second. This order sets the ItemArray
                ' positions used in AddStockViewDropListRow.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' Both columns are read-only, so edits to values in rows already loaded are
                ' refused. MaxLength limits qStockCode to 50 characters and StockName to 200.
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It joins the table only through AddStockViewDropListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewStockViewDropListRow() As StockViewDropListRow
                Return CType(Me.NewRow,StockViewDropListRow)
            End Function
            
            ''' <summary>
            ''' Every row that the base class creates for this table is a StockViewDropListRow,
            ''' which makes the typed casts in this class valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New StockViewDropListRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row type this table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(StockViewDropListRow)
            End Function
            
            ''' <summary>
            ''' The base RowChanged event fires first, and then the typed event with the same row
            ''' and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent StockViewDropListRowChanged(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The base RowChanging event fires first. An exception thrown by a typed handler
            ''' propagates out of the edit that caused it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent StockViewDropListRowChanging(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
