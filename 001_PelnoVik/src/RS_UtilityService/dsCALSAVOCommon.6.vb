' Defines two typed DataTables inside a DataSet: a state table keyed on the pair of state ID and
' country ID, and a currency lookup table keyed on currency code. Each table builds its columns
' and constraints in InitClass, and after cloning or deserialization InitVars looks the column
' fields up again by name. Rows come back as the typed row class because NewRowFromBuilder is
' overridden. Base row events are passed on as typed events. GetTypedTableSchema describes a table
' for XML schema export and adds the owning DataSet's schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_UtilityService
Partial Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOStateCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStateCalsavoRow)
        
        ''' <summary>
        ''' Adds the five columns in the order qStateID, StateName, qCountryID, KeyInDate, KeyInBy,
        ''' so that order fixes each column's index and the slot it takes in a row's ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStateID = New Global.System.Data.DataColumn("qStateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStateID)
            Me.columnStateName = New Global.System.Data.DataColumn("StateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateName)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The constraint's primary-key flag is True, so the pair (qStateID, qCountryID)
            ' becomes the key. One state ID may appear under two country IDs, but adding the same
            ' pair twice throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStateID, Me.columnqCountryID}, true))
            ' Every column here refuses DBNull, so a row with any field left unset can't be added.
            ' String values longer than MaxLength are rejected when assigned; for example, a
            ' three-character value in qCountryID fails against its limit of 2.
            Me.columnqStateID.AllowDBNull = false
            Me.columnqStateID.MaxLength = 5
            Me.columnStateName.AllowDBNull = false
            Me.columnStateName.MaxLength = 50
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            ' KeyInDate is a Date column, so it takes no length limit, only the non-null rule.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns. It must still be added to Rows before
        ''' it counts or is checked against the key. The cast holds because NewRow builds the row
        ''' through NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOStateCalsavoRow() As aaDORDAVIOStateCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOStateCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row the table makes is the typed subclass. Without
        ''' it, the casts in the typed accessors and events would throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOStateCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it builds row arrays for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOStateCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so plain RowChanged handlers run before the typed event. The
        ''' typed event carries the same row, cast, and the same DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOStateCalsavoRowChanged(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is kept. An exception thrown by a handler propagates out of the
        ''' call that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOStateCalsavoRowChanging(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted, with the row cast to the typed class and the
        ''' original action passed through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOStateCalsavoRowDeleted(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, in the same order as the other overrides: the base event first,
        ''' then the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOStateCalsavoRowDeleting(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright, so the removal isn't kept as a
        ''' pending change the way a Delete would be.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOStateCalsavoRow(ByVal row As aaDORDAVIOStateCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a sequence that allows any number of XSD
        ''' schema elements followed by a required diffgram element, plus fixed attributes naming
        ''' the DataSet namespace and the table type. It also makes sure the DataSet schema is in
        ''' xs, which the caller supplies and which this method may change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is made only to read its Namespace and its serializable
            ' schema. No data passes through it.
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear any
            ' number of times, or not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram element has MinOccurs 1, so the table's serialized data must carry that
            ' diffgram part.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A FixedValue pins the namespace attribute to the DataSet's namespace, so a value
            ' that differs fails validation.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOStateCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already filed under the same target namespace are compared. If there
            ' are none, the code goes straight to adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate is then written
                    ' into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so bytes from the last candidate
                        ' can't pad or shift the new one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate of a different length is skipped without reading any bytes.
                        ' Equal lengths rewind both streams to the start before the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in step and stops at the first pair
                            ' that differ or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 was read to its end, the candidate counts as the same schema
                            ' and the type is returned without adding dsSchema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached only when no candidate in that namespace matched, so dsSchema is added
            ' before the type that depends on it is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOCurrencyCalsavoLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOCurrencyCalsavoLookUpRow)
        
        ''' <summary>
        ''' Set by InitClass for a new table and by InitVars after cloning or deserialization. The
        ''' qCurrencyCodeColumn property returns it.
        ''' </summary>
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnCurrencyName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before the columns are built. BeginInit and EndInit bracket InitClass, so
        ''' the columns and constraint are set up in one initialization pass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOCurrencyCalsavoLookUp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies a source table's settings but builds no columns. CaseSensitive, Locale (compared
        ''' by its string form) and Namespace are copied only when they differ from the source's
        ''' DataSet, so otherwise this table follows its own DataSet. The source must belong to a
        ''' DataSet, because table.DataSet is read directly.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, so InitClass isn't
        ''' run. InitVars only looks the typed fields up again by column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyName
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
        
        ''' <summary>
        ''' Casts the row at that position. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOCurrencyCalsavoLookUpRow
            Get
                Return CType(Me.Rows(index),paaDORDAVIOCurrencyCalsavoLookUpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the On* overrides further down, each after the
        ''' matching base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOCurrencyCalsavoLookUpRowChanging As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOCurrencyCalsavoLookUpRowChanged As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOCurrencyCalsavoLookUpRowDeleting As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOCurrencyCalsavoLookUpRowDeleted As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOCurrencyCalsavoLookUpRow(ByVal row As paaDORDAVIOCurrencyCalsavoLookUpRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go in by position in column order, qCurrencyCode then CurrencyName. For example,
        ''' ("EUR", "Euro") fits, while a four-letter code breaks the 3-character limit and a
        ''' Nothing value breaks the non-null rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOCurrencyCalsavoLookUpRow(ByVal qCurrencyCode As String, ByVal CurrencyName As String) As paaDORDAVIOCurrencyCalsavoLookUpRow
            Dim rowpaaDORDAVIOCurrencyCalsavoLookUpRow As paaDORDAVIOCurrencyCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOCurrencyCalsavoLookUpRow)
            Dim columnValuesArray() As Object = New Object() {qCurrencyCode, CurrencyName}
            rowpaaDORDAVIOCurrencyCalsavoLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOCurrencyCalsavoLookUpRow)
            Return rowpaaDORDAVIOCurrencyCalsavoLookUpRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key that InitClass sets on qCurrencyCode. It
        ''' returns Nothing when no row has that code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCurrencyCode(ByVal qCurrencyCode As String) As paaDORDAVIOCurrencyCalsavoLookUpRow
            Return CType(Me.Rows.Find(New Object() {qCurrencyCode}),paaDORDAVIOCurrencyCalsavoLookUpRow)
        End Function
        
        ''' <summary>
        ''' After the base copies the schema, InitVars points the typed column fields at the clone's
        ''' own columns. Otherwise the clone's accessors would not refer to the clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paaDORDAVIOCurrencyCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOCurrencyCalsavoLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this, so their results are this typed class and the cast in
        ''' Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOCurrencyCalsavoLookUpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the columns up by name, so renaming a column in InitClass without changing it
            ' here leaves the field Nothing.
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnCurrencyName = MyBase.Columns("CurrencyName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnCurrencyName = New Global.System.Data.DataColumn("CurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyName)
            ' The primary-key flag makes qCurrencyCode the table's key, which is what
            ' FindByqCurrencyCode searches. Duplicate codes throw ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCurrencyCode}, true))
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.Unique = true
            ' Codes are limited to three characters; for example, "EUR" fits and "EURO" is
            ' rejected when assigned.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnCurrencyName.AllowDBNull = false
            Me.columnCurrencyName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOCurrencyCalsavoLookUpRow() As paaDORDAVIOCurrencyCalsavoLookUpRow
            ' The row is detached until it is passed to AddpaaDORDAVIOCurrencyCalsavoLookUpRow.
            ' Until then neither the unique code nor the non-null rules are checked.
            Return CType(Me.NewRow,paaDORDAVIOCurrencyCalsavoLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is made here, which keeps the typed casts in Item, the
            ' events and NewpaaDORDAVIOCurrencyCalsavoLookUpRow valid.
            Return New paaDORDAVIOCurrencyCalsavoLookUpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table to use the typed row class when it creates row arrays.
            Return GetType(paaDORDAVIOCurrencyCalsavoLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Plain RowChanged handlers run first, then typed handlers get the same row and
            ' action.
            MyBase.OnRowChanged(e)
            RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowChanged(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is kept. An exception from a handler propagates out of the
            ' call that made the change.
            MyBase.OnRowChanging(e)
            RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowChanging(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after deletion, with the row cast to the typed class.
            MyBase.OnRowDeleted(e)
            RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowDeleted(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, base event first, as in the other overrides.
            MyBase.OnRowDeleting(e)
            RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowDeleting(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOCurrencyCalsavoLookUpRow(ByVal row As paaDORDAVIOCurrencyCalsavoLookUpRow)
            ' Takes the row out of the collection at once rather than marking it deleted, so no
            ' pending delete is kept.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
